Public Class HeatInputTests

    ' The heat-input form, shown and active: its calculate buttons run only while they can be
    ' selected, and it moves between the arcs of a row by focusing radio buttons.
    Private Shared Function Visad() As SelriLia.Beräkning_heatinput
        Dim f As New SelriLia.Beräkning_heatinput()
        f.Show()
        f.Activate()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Klicka(ByVal b As Button)
        b.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub MeasuredPassGivesHeatInputAndSpeedWithNFromTheProcess()
        Using f = Visad()
            f.RadioButton2.Checked = True
            f.ComboBox1A.SelectedItem = "135"
            f.TextBox9A.Text = "200" : f.TextBox11A.Text = "25"
            f.TextBox3B.Text = "60" : f.TextBox14A.Text = "300"
            Klicka(f.Button1)

            Assert.Equal(0.8, CDbl(f.TextBox5A.Text))
            ' 0.8 * 200 A * 25 V * 60 s / 300 mm / 1000 and 300 mm in 60 s.
            Assert.Equal(0.8, CDbl(f.TextBox17A.Text))
            Assert.Equal(300.0, CDbl(f.TextBox14A.Text))
        End Using
    End Sub

    ' WPS mode widens the measured pass by the margins. A click with the spread box empty changes
    ' nothing, so the click after filling it widens from the measured values.
    <Fact>
    Public Sub WpsModeWidensTheMeasuredPassOnce()
        Using f = Visad()
            f.RadioButton2.Checked = True
            f.ComboBox1A.SelectedItem = "135"
            f.TextBox9A.Text = "200" : f.TextBox11A.Text = "25"
            f.TextBox3B.Text = "60" : f.TextBox14A.Text = "300"
            Klicka(f.Button1)
            f.RadioButton4.Checked = True
            f.TextBox1B.Text = "20" : f.TextBox11B.Text = "20" : f.TextBox2B.Text = "2" : f.TextBox12B.Text = "2"
            f.TextBox4B.Text = ""
            Svara(AddressOf f.Button1.PerformClick)
            f.TextBox4B.Text = "10"
            Klicka(f.Button1)

            Assert.Equal({180.0, 220.0, 23.0, 27.0}, {CDbl(f.TextBox9A.Text), CDbl(f.TextBox10A.Text), CDbl(f.TextBox11A.Text), CDbl(f.TextBox12A.Text)})
            Assert.Equal({0.72, 0.88}, {CDbl(f.TextBox17A.Text), CDbl(f.TextBox18A.Text)})
        End Using
    End Sub

    <Theory>
    <InlineData("121", 1.0)>
    <InlineData("141", 0.6)>
    Public Sub EachRowTakesNFromItsProcess(ByVal metod As String, ByVal n As Double)
        Using f = Visad()
            f.ComboBox6A.SelectedItem = metod
            Assert.Equal(n, CDbl(f.TextBox80A.Text))
        End Using
    End Sub

    <Fact>
    Public Sub TwinArcPairSums()
        Using f = Visad()
            f.ÖppnaTwinArc1ToolStripMenuItem.PerformClick()
            f.TextBox9A.Text = "500" : f.TextBox10A.Text = "30"
            f.TextBox11A.Text = "400" : f.TextBox12A.Text = "32"
            f.TextBox3B.Text = "60" : f.TextBox14A.Text = "600"
            Klicka(f.Button1)
            Assert.Equal(1.5, CDbl(f.TextBox17A.Text))
            Klicka(f.Button1)
            Assert.Equal(1.28, CDbl(f.TextBox18A.Text))
            Klicka(f.Button21)

            Assert.Equal(2.78, CDbl(f.TextBox18A.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ThickFilletWeldsLeaveTheButtWeldRange()
        Using f = Visad()
            f.RadioButton9.Checked = True
            f.TextBox1.Text = "20"
            Klicka(f.Button16)
            f.RadioButton8.Checked = True
            f.TextBox2.Text = "40" : f.TextBox4.Text = "40"
            Klicka(f.Button17)
            Klicka(f.Button19)

            Assert.Equal("5.00", f.Label17.Text.Replace(",", "."))
            Assert.Equal("Och uppåt", f.Label22.Text)
            ' ISO 15614-1 multi-run butt weld, t = 20: 10 to 40 mm.
            Assert.Equal(10.0, CDbl(f.Label1.Text))
            Assert.Equal(40.0, CDbl(f.Label2.Text))
        End Using
    End Sub

End Class
