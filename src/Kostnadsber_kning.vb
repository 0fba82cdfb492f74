' Three independent calculators on one form: an electrode cost calculation, a filler deposition
' rate from wire diameter, feed speed and density, and a joint volume and filler weight
' calculation from plate geometry, weld class and material. Each calculate handler reads text
' boxes, turns the text into numbers and writes rounded results back into output boxes, and each
' clear handler resets its own inputs. Text-change, key and click handlers enable buttons, move
' focus on Enter, and empty a field when it is clicked. Materials and classes are chosen by
' matching fixed combo box strings, so the item texts and the Select Case strings must stay
' identical. Toolbar buttons hide this form and show other forms, or exit after confirmation.
Partial Public Class Kostnadsberäkning
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enabled together with ComboBox2 and TextBox1 by Radio_CheckedChanged; nothing in this form
    ''' disables them again.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private f As Object

    ''' <summary>
    ''' Builds a total from a base price per kilo, a percentage surcharge on that price and two
    ''' fixed additions. It divides the total by the count to get a per-piece cost and multiplies
    ''' that by the consumption to get the cost used. Blank inputs are first written back as "0", so
    ''' the user sees the zero that was used.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Detta kolar för att man inte vill skriva in hela siffror tex 1,00 ger 1 osv som då ska läggas till i 
        'senare beräkning
        If txtPrisKg.Text = Nothing Then
            txtPrisKg.Text = "0"
        End If
        If txtProcent.Text = Nothing Then
            txtProcent.Text = "0"
        End If
        If txtLegering.Text = Nothing Then
            txtLegering.Text = "0"
        End If
        If txtMiljo.Text = Nothing Then
            txtMiljo.Text = "0"
        End If
        If txtAntal.Text = Nothing Then
            txtAntal.Text = "0"
        End If
        If txtElektrod.Text = Nothing Then
            txtElektrod.Text = "0"
        End If

        'Bytar ut "." till "," för att omvandla till decimaltal
        Dim iAntal As Integer
        Dim dElektrod As Double = 0.0 'Elektrodförbrukning
        Dim dProcent As Double
        Dim dPriskg As Double
        Dim dLegering As Double
        Dim dMiljö As Double
        Dim dSumAlla As Double = 0.0 'totala kostnader
        Dim dSumStyck As Double = 0.0 'kostnad  per elektrod
        Dim dSumUsed As Double = 0.0 'hela sorten i svetsen

        ' The dot becomes a comma before parsing, so either mark can be typed when the current
        ' culture uses the comma as decimal separator; TryParse leaves 0 on text it cannot read,
        ' so unreadable input counts as zero instead of throwing.
        Double.TryParse(txtPrisKg.Text.Replace(".", ","), dPriskg)
        Double.TryParse(txtProcent.Text.Replace(".", ","), dProcent)
        Double.TryParse(txtLegering.Text.Replace(".", ","), dLegering)
        Double.TryParse(txtMiljo.Text.Replace(".", ","), dMiljö)
        ' The count is parsed as an Integer, so a decimal count such as 2,5 fails to parse and
        ' becomes 0.
        Integer.TryParse(txtAntal.Text.Replace(".", ","), iAntal)
        Double.TryParse(txtElektrod.Text.Replace(".", ","), dElektrod)

        ' A base price of 0, typed or from a failed parse, is the only input that stops the
        ' calculation; every other field may be 0.
        If dPriskg.Equals(0) Then
            MsgBox("Du måste ange ett grundpris per kilo", MsgBoxStyle.OkOnly, "Kan ej utföra beräkning")
            Exit Sub
        End If


        'Beräkningar
        dSumAlla += dPriskg
        ' The surcharge is a percentage of the base price only, not of the additions. Example:
        ' price 100 and 10 % add 10, alloy 5 and environment 2 give 117; count 10 gives 11,7 per
        ' piece, and consumption 3 gives 35,1 used.
        dSumAlla += If(dProcent.Equals(0), 0, dPriskg * (dProcent / 100))
        dSumAlla += dLegering
        dSumAlla += dMiljö

        'Styckepris alla elektroder
        dSumStyck += (dSumAlla / iAntal)


        'Pris per elektrod
        dSumUsed += (dElektrod * dSumStyck)

        'Utskrifter med två decimaler
        txtSumAlla.Text = Math.Round(dSumAlla, 2, MidpointRounding.AwayFromZero).ToString("N2")
        ' The per-piece value comes from a Double division by iAntal, so a count of 0 gives an
        ' infinite value instead of an exception. Each result is rounded half away from zero
        ' before N2 adds the culture's group separators.
        txtSumStyck.Text = Math.Round(dSumStyck, 2, MidpointRounding.AwayFromZero).ToString("N2")
        txtSumUsed.Text = Math.Round(dSumUsed, 2, MidpointRounding.AwayFromZero).ToString("N2")
    End Sub

    Private Sub btnRensa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRensa.Click
        CleanCalculate()

        'fokus
        txtPrisKg.Focus()
    End Sub

    ''' <summary>
    ''' Every Text assignment below can raise TextChanged, whose handler enables both buttons again,
    ''' so the buttons must be disabled last; moving those lines earlier would leave them enabled.
    ''' </summary>
    Private Sub CleanCalculate()
        'Rensa objekt
        txtPrisKg.Text = "0"
        txtProcent.Text = "0"
        txtLegering.Text = "0"
        txtMiljo.Text = "0"
        txtAntal.Text = "0"
        txtElektrod.Text = "0"
        txtSumAlla.Text = ""
        txtSumStyck.Text = ""
        txtSumUsed.Text = ""

        'Disable buttons
        btnCalculate.Enabled = False
        btnRensa.Enabled = False
    End Sub

    ''' <summary>
    ''' Any edit in one of the six cost inputs enables both buttons, pairing with CleanCalculate
    ''' disabling them.
    ''' </summary>
    Private Sub txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrisKg.TextChanged, txtProcent.TextChanged, txtLegering.TextChanged, txtMiljo.TextChanged, txtAntal.TextChanged, txtElektrod.TextChanged
        btnCalculate.Enabled = True
        btnRensa.Enabled = True
    End Sub

    ''' <summary>
    ''' Handles KeyDown on the six cost inputs and moves focus along a fixed chain that ends at the
    ''' calculate button.
    ''' </summary>
    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrisKg.KeyDown, txtProcent.KeyDown, txtLegering.KeyDown, txtMiljo.KeyDown, txtAntal.KeyDown, txtElektrod.KeyDown
        Dim txtbox As TextBox = DirectCast(sender, TextBox)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            ' The next field is chosen by the control's Name string, so renaming a text box in the
            ' designer drops it from the chain.
            If txtbox.Name.Equals("txtPrisKg") Then
                txtProcent.Focus()
            ElseIf txtbox.Name.Equals("txtProcent") Then
                txtLegering.Focus()
            ElseIf txtbox.Name.Equals("txtLegering") Then
                txtMiljo.Focus()
            ElseIf txtbox.Name.Equals("txtMiljo") Then
                txtAntal.Focus()
            ElseIf txtbox.Name.Equals("txtAntal") Then
                txtElektrod.Focus()
            ElseIf txtbox.Name.Equals("txtElektrod") Then
                btnCalculate.Focus()
            End If

            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button becomes checked and when it becomes unchecked, so
    ''' any change among these four enables the three controls.
    ''' </summary>
    Private Sub Radio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, _
                                                                                                  RadioButton2.CheckedChanged, _
                                                                                                  RadioButton3.CheckedChanged, _
                                                                                                  RadioButton6.CheckedChanged
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        TextBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Multiplies the wire's cross-section area by density, by feed speed scaled by 0,000001 and by
    ''' the nyttotal factor to get value A; B is A times 60.
    ''' </summary>
    Private Sub btnCalculateInsvetstal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateInsvetstal.Click
        'Mängd tillsats som behövs för att fylla fogen
        Dim nyttotal = txtNyttotal.Text
        Dim diameter = txtTråddiameter.Text
        Dim tråddmathastighet = txtTrådmatningsHastighet.Text
        Dim insvetstalA = txtInsvetstalA.Text
        Dim insvetstalB = txtInsvetstalB.Text
        Dim densitetene = cbDensitet.Text
        ' Kept whenever the combo text matches none of the cases, for example "Saknas" after the
        ' clear button.
        Dim densitet As Double = 7850 '7850 är låglegerat stål och gäller för alla som inte är specificerade

        ' These strings and densities duplicate cbDensitet_SelectedIndexChanged; the value shown
        ' in txtDensitet is read only for Egen densitet, so both tables must be changed together.
        Select Case densitetene
            Case "Låglegerat stål"
                densitet = 7850
            Case "Rostfritt 316/316L"
                densitet = 7950
            Case "Aluminium EN-AW 6060"
                densitet = 2700
            Case "Egen densitet"
                ' This implicit conversion runs before the Try block, so the catch below does not
                ' cover it.
                densitet = txtDensitet.Text
        End Select

        ' These assignments convert the text implicitly with the current culture. Non-numeric text
        ' throws here and ends up in the catch, which shows one general message.
        Try
            Dim dNyttoTotal As Double = nyttotal
            ' Circle area with pi taken as 3,14. Example: diameter 1,2 gives 3,14 × 1,44 / 4 =
            ' 1,1304.
            Dim iArea As Double = ((3.14 * diameter ^ 2) / 4)
            Dim iTrådmatningshastighetetremin As Double = tråddmathastighet * 0.000001


            ' Continuing with steel 7850, speed 10 and nyttotal 0,8: 1,1304 × 7850 × 0,00001 × 0,8
            ' ≈ 0,071, shown as 0,07; B is about 4,26.
            txtInsvetstalA.Text = iArea * densitet * iTrådmatningshastighetetremin * dNyttoTotal
            txtInsvetstalB.Text = iArea * densitet * iTrådmatningshastighetetremin * dNyttoTotal * 60.0

            ' The Double was first written as text at full precision; FormatNumber reads that text
            ' back and rewrites it with two decimals.
            txtInsvetstalA.Text = FormatNumber(txtInsvetstalA.Text, 2)
            txtInsvetstalB.Text = FormatNumber(txtInsvetstalB.Text, 2)
        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
        End Try

    End Sub
    Private Sub btnClearInsvetstal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearInsvetstal.Click
        txtNyttotal.Text = "0,"
        txtTråddiameter.Text = 0
        txtTrådmatningsHastighet.Text = 0
        txtDensitet.Text = 0
        txtInsvetstalA.Text = 0
        txtInsvetstalB.Text = 0
        ' "Saknas" matches no density case, so the next calculation falls back to 7850.
        cbDensitet.Text = "Saknas"

        Label79.Hide()
    End Sub

    ''' <summary>
    ''' The density box and its labels stay hidden until a material is chosen in cbDensitet.
    ''' </summary>
    Private Sub Kostnadsberäkning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label77.Hide()
        Label79.Hide()
        Label88.Hide()
        txtDensitet.Hide()

    End Sub

    ''' <summary>
    ''' Each material choice shows the density box with that material's value; only Egen densitet
    ''' shows Label79, which the other choices hide again.
    ''' </summary>
    Private Sub cbDensitet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDensitet.SelectedIndexChanged
        If cbDensitet.SelectedItem = "Egen densitet" Then
            txtDensitet.Show()
            ' Left unchanged, this placeholder converts to 0, so both results become 0.
            txtDensitet.Text = "0000"
            txtDensitet.ReadOnly = False
            Label77.Show()
            Label79.Show()
            Label88.Show()
        End If
        ' Only this built-in choice sets ReadOnly to True; the stainless and aluminium branches
        ' leave ReadOnly as it was.
        If cbDensitet.SelectedItem = "Låglegerat stål" Then
            txtDensitet.Text = 7850
            txtDensitet.Show()
            txtDensitet.ReadOnly = True
            Label77.Show()
            Label79.Hide()
            Label88.Show()
        End If
        If cbDensitet.SelectedItem = "Rostfritt 316/316L" Then
            txtDensitet.Text = 7950
            txtDensitet.Show()

            Label77.Show()
            Label79.Hide()
            Label88.Show()
        End If
        If cbDensitet.SelectedItem = "Aluminium EN-AW 6060" Then
            txtDensitet.Text = 2700
            txtDensitet.Show()

            Label77.Show()
            Label79.Hide()
            Label88.Show()

        End If


    End Sub

    ''' <summary>
    ''' Computes the joint's cross-section from thickness, groove angle, root face and gap, then the
    ''' filler weight, and for classes B to D a recommended and maximum reinforcement height and the
    ''' weight including reinforcement.
    ''' </summary>
    Private Sub btnCalculateFogVolym_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateFogVolym.Click

        'Fog Volym
        'Hämta värdenäna
        If txtPlatTjocklek.Text = Nothing Then
            ' Blanks are written back as 0 so the conversions inside the Try have a number to
            ' read.
            txtPlatTjocklek.Text = 0
        End If
        If txtGrader.Text = Nothing Then
            txtGrader.Text = 0
        End If
        If txtRatKant.Text = Nothing Then
            txtRatKant.Text = 0
        End If
        If txtSpalt.Text = Nothing Then
            txtSpalt.Text = 0
        End If

        'Detta kolar för att man inte vill skriva in hela siffror tex 1,00 ger 1 osv
        If txtInbränning.Text = Nothing Then
            txtInbränning.Text = 0
        End If
        If txtUtbyte.Text = Nothing Then
            txtUtbyte.Text = 0
        End If

        ' Every text-to-Double conversion below is implicit and culture dependent; any non-numeric
        ' field throws into the single catch message and leaves the previous results in place.
        Try
            'ANVÄND BARA TILL RÄKNING
            Dim plattjocklek = txtPlatTjocklek.Text
            Dim grader = txtGrader.Text
            Dim ratkant = txtRatKant.Text
            Dim spalt = txtSpalt.Text
            Dim klass = cbKlass.Text
            Dim inbranning = txtInbränning.Text
            Dim utbyte = txtUtbyte.Text
            Dim dGrader As Double = grader
            Dim sDensitet = cbDensity.Text
            ' Default factor, kept when cbDensity matches no case below, such as "Saknas".
            Dim dDensitetTal As Double = 0.000000785

            'Gör Om
            Dim dPlattjocklek As Double = plattjocklek

            'Beräkningar
            Dim dAvstand As Double = Math.Tan(dGrader * (Math.PI / 180)) * dPlattjocklek
            Dim dSpalt As Double = spalt
            Dim dRakkantshöjd As Double = dPlattjocklek
            ' Half the opening is tan(angle) × thickness; the width adds both halves and the gap.
            ' Example: thickness 10, 30° and gap 2 give 5,7735 per side and width 13,547, shown as
            ' 13,55.
            Dim dFogBredd As Double = dAvstand * 2 + dSpalt
            Dim dRakkant As Double = ratkant
            Dim iUtbyte As Double = utbyte
            Dim iBrann As Double = inbranning

            Select Case sDensitet
                Case "Låglegerat stål"
                    dDensitetTal = 0.000000785
                Case "Rostfritt 316/316L"
                    dDensitetTal = 0.000000795
                Case "Aluminium EN-AW 6060"
                    dDensitetTal = 0.00000027
            End Select

            ' Each side triangle uses the thickness above the root face. With root face 2: (10 −
            ' 2) × 5,7735 / 2 ≈ 23,09; the gap rectangle is 2 × 10 = 20; the area is 23,09 + 20 +
            ' 23,09 = 66,18.
            Dim dGODS As Double = Math.Round(((dPlattjocklek - dRakkant) * dAvstand / 2), 2, MidpointRounding.ToEven)
            Dim dTillsats As Double = Math.Round(dSpalt * dRakkantshöjd, 2, MidpointRounding.ToEven)
            Dim dTillsatsIncRage As Double = Math.Round(((dPlattjocklek - dRakkant) * dAvstand / 2), 2, MidpointRounding.ToEven)
            Dim dFogVolym As Double = Math.Round(dGODS + dTillsats + dTillsatsIncRage, 2, MidpointRounding.ToEven)


            'Avstand avrundas
            Dim dAvstandIncPlattjocklek As Double = Math.Round(dFogBredd, 2, MidpointRounding.ToEven)
            ' Area × 10000 × density factor, scaled up by inbränning and down by utbyte, both in
            ' percent; the example with steel and both at 100 gives 0,52. An utbyte of 0 gives an
            ' infinite or NaN result instead of an exception.
            Dim dTillsats11 As Double = Math.Round((dFogVolym * 10000 * dDensitetTal * (iBrann / 100)) / (iUtbyte / 100), 2)

            Dim dDensitetVikt As Double = 0.0
            Dim dHöj As Double = 0

            'Kontrollerar
            Select Case klass
                ' The recommended height grows with the joint width without the gap, on a base of
                ' 1 for aluminium and 1,5 otherwise. With the example's 11,547, Klass B steel
                ' gives 1,15 + 1,5 ≈ 2,65 and a maximum of 5.
                Case "Klass B"

                    Select Case sDensitet
                        Case "Aluminium EN-AW 6060"


                            dDensitetVikt = Math.Round((dAvstand * 2) * 0.1 + 1, 2, MidpointRounding.ToEven)
                            dHöj = 6

                        Case Else

                            dDensitetVikt = Math.Round((dAvstand * 2) * 0.1 + 1.5, 2, MidpointRounding.ToEven)
                            dHöj = 5


                    End Select
                ' Klass C steel gives 11,547 × 0,15 + 1,5 ≈ 3,23, the height used in the
                ' reinforcement example below.
                Case "Klass C"

                    Select Case sDensitet
                        Case "Aluminium EN-AW 6060"


                            dDensitetVikt = Math.Round((dAvstand * 2) * 0.15 + 1, 2, MidpointRounding.ToEven)
                            dHöj = 8
                        Case Else

                            dDensitetVikt = Math.Round((dAvstand * 2) * 0.15 + 1.5, 2, MidpointRounding.ToEven)
                            dHöj = 7

                    End Select

                Case "Klass D"

                    Select Case sDensitet
                        Case "Aluminium EN-AW 6060"


                            dDensitetVikt = Math.Round((dAvstand * 2) * 0.2 + 1, 2, MidpointRounding.ToEven)


                        Case Else

                            dDensitetVikt = Math.Round((dAvstand * 2) * 0.25 + 1.5, 2, MidpointRounding.ToEven)


                    End Select
                    ' The maximum of 10 applies to both materials in Klass D.
                    dHöj = 10
                ' Any other class text, including "Saknas", leaves both heights 0, which hides the
                ' reinforcement outputs below.
                Case Else
                    dDensitetVikt = 0
            End Select

            ' The reinforcement weight is height × half the joint width × π, rounded, then × 10000 ×
            ' the density factor, as for the filler above. For example, 3,23 × 6,775 × π = 68,75,
            ' which gives 0,54 for low-alloy steel.
            Dim dRage = Math.Round(Math.Round(dDensitetVikt * (dAvstandIncPlattjocklek / 2) * Math.PI, 2, MidpointRounding.ToEven) * 10000 * dDensitetTal, 2, MidpointRounding.ToEven)

            ' Reinforcement labels and outputs appear only when the recommended height lies
            ' strictly between 0 and 7.
            Label66.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            Label65.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            Label59.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            Label64.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            Label63.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            Label62.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            Label60.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            Label61.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            txtKgTillsatsInkRage.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            txtHeightMax.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)
            txtHeightRek.Visible = If(dDensitetVikt > 0 And dDensitetVikt < 7, True, False)

            ' Doubles assigned to Text are converted with the current culture, without a fixed
            ' number of decimals.
            txtAvstand.Text = dAvstandIncPlattjocklek
            txtFogVolym.Text = dFogVolym
            txtKgTillsats.Text = dTillsats11
            txtHeightMax.Text = dHöj
            txtHeightRek.Text = dDensitetVikt
            ' The two rounded weights are added without rounding again; the example gives 0,52 +
            ' 0,54 = 1,06.
            txtKgTillsatsInkRage.Text = (dTillsats11 + dRage).ToString

        Catch ex As Exception
            MsgBox("OBS uppgifter saknas")
        End Try

    End Sub
    ''' <summary>
    ''' Resets geometry to 0 and material and class to Saknas, empties results and hides the
    ''' reinforcement outputs; txtInbränning and txtUtbyte keep their values.
    ''' </summary>
    Private Sub btnClearFogVolym_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFogVolym.Click
        txtPlatTjocklek.Text = 0
        txtGrader.Text = 0
        txtRatKant.Text = 0
        txtSpalt.Text = 0
        txtAvstand.Text = ""
        txtFogVolym.Text = ""
        txtKgTillsats.Text = ""
        txtKgTillsatsInkRage.Text = ""

        cbKlass.Text = "Saknas"
        txtHeightMax.Text = ""
        txtHeightRek.Text = ""
        cbDensity.Text = "Saknas"

        Label66.Visible = False
        Label65.Visible = False
        Label59.Visible = False
        Label64.Visible = False
        Label63.Visible = False
        Label62.Visible = False
        Label60.Visible = False
        Label61.Visible = False
        txtKgTillsatsInkRage.Visible = False
        txtHeightMax.Visible = False
        txtHeightRek.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking an input wipes it, even when the click only places the caret; the handlers below
    ''' repeat this.
    ''' </summary>
    Private Sub txtPlatTjocklek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlatTjocklek.Click
        If txtPlatTjocklek.CanSelect Then
            txtPlatTjocklek.Clear()

        End If
    End Sub

    Private Sub txtGrader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrader.Click
        If txtGrader.CanSelect Then
            txtGrader.Clear()
        End If
    End Sub

    Private Sub txtRatKant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRatKant.Click
        If txtRatKant.CanSelect Then
            txtRatKant.Clear()
        End If
    End Sub

    Private Sub txtSpalt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSpalt.Click
        If txtSpalt.CanSelect Then
            txtSpalt.Clear()
        End If
    End Sub

    Private Sub txtTråddiameter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTråddiameter.Click
        If txtTråddiameter.CanSelect Then
            txtTråddiameter.Clear()
        End If
    End Sub

    Private Sub txtDensitet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDensitet.Click
        If txtDensitet.CanSelect Then
            txtDensitet.Clear()
        End If
    End Sub

    Private Sub txtTrådmatningsHastighet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTrådmatningsHastighet.Click
        If txtTrådmatningsHastighet.CanSelect Then
            txtTrådmatningsHastighet.Clear()
        End If
    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        If TextBox1.CanSelect Then
            TextBox1.Clear()
        End If
    End Sub


    ''' <summary>
    ''' For cost inputs, clearing raises TextChanged and enables both buttons; an empty field is
    ''' read as 0 at calculation.
    ''' </summary>
    Private Sub txtPrisKg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrisKg.Click
        If txtPrisKg.CanSelect Then
            txtPrisKg.Clear()
        End If
    End Sub

    Private Sub txtProcent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProcent.Click
        If txtProcent.CanSelect Then
            txtProcent.Clear()
        End If
    End Sub

    Private Sub txtLegering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLegering.Click
        If txtLegering.CanSelect Then
            txtLegering.Clear()
        End If
    End Sub

    Private Sub txtMiljo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMiljo.Click
        If txtMiljo.CanSelect Then
            txtMiljo.Clear()
        End If
    End Sub

    Private Sub txtAntal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAntal.Click
        If txtAntal.CanSelect Then
            txtAntal.Clear()
        End If
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click

        ' Only Yes exits; Application.Exit closes all the application's forms, hidden ones
        ' included.
        If MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program") = MsgBoxResult.Yes Then

            Application.Exit()

        End If


    End Sub


    ''' <summary>
    ''' Shows Lista1's default instance, not the local new one, and hides this form instead of
    ''' closing it, so the values entered here remain.
    ''' </summary>
    Private Sub btnegenkontroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnegenkontroll.Click
        Dim Yestest As New Lista1

        Lista1.Show()
        Me.Hide()


    End Sub

    ''' <summary>
    ''' Same navigation: the default instance is shown and this form only hidden.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim nyASME As New ASME_Grundmaterial
        ASME_Grundmaterial.Show()
        Me.Hide()
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim nyEN As New EN_Grundmaterial
        EN_Grundmaterial.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Dim nyTS As New Tillsatsmaterial
        Tillsatsmaterial.Show()
        Me.Hide()
    End Sub


End Class
