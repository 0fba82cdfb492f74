Imports System.Globalization
Imports System.Threading

''' <summary>
''' Värmebehandling (heat treatment) through its own controls, one test a job. The form reads and
''' writes numbers with the Swedish decimal comma, so each test runs in sv-SE.
''' </summary>
Public Class VarmebehandlingTests
    Implements IDisposable

    Private ReadOnly kultur As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("sv-SE")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = kultur
    End Sub

    Private Shared Function NyttFönster() As Värmebehandling
        Dim f As New Värmebehandling()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Clicks the default button of the next dialog that opens (a message box or the save dialog)
    ''' until the returned timer is disposed.
    ''' </summary>
    Private Shared Function SvaraNästaDialog() As IDisposable
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each fönster As Form In Application.OpenForms
                                   If fönster.GetType().Assembly IsNot GetType(Värmebehandling).Assembly AndAlso fönster.AcceptButton IsNot Nothing Then
                                       t.Dispose()
                                       fönster.AcceptButton.PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Function ÄrVit(f As Värmebehandling, x As Integer, y As Integer) As Boolean
        Return CType(f.PictureBox1.Image, Bitmap).GetPixel(x, y).ToArgb() = Color.White.ToArgb()
    End Function

    <Fact>
    Public Sub KolekvivalentUrAnalysOchCeLista()
        Dim f = NyttFönster()
        Try
            f.TextBox1.Text = "0,20"
            f.TextBox2.Text = "1,20"
            f.TextBox3.Text = "0,3"
            f.TextBox4.Text = "0,1"
            f.TextBox5.Text = "0,1"
            f.TextBox6.Text = "0,2"
            f.TextBox7.Text = "0,1"
            f.Button4.PerformClick()
            ' 0,20 + 1,20/6 + 0,5/5 + 0,3/15
            Assert.Equal("0,52", f.TextBox13.Text)

            f.RadioButton3.Checked = True
            f.Button1.PerformClick()
            Assert.Equal("0,53", f.ComboBox1.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MarkeringHamnarIDiagrammetOchRensasBort()
        Dim f = NyttFönster()
        Try
            f.ComboBox2.Text = "3,0"
            f.ComboBox3.Text = "100"
            f.Button2.PerformClick()
            Assert.True(ÄrVit(f, 308, 50))
            Assert.True(ÄrVit(f, 300, 169))

            ' Reset leaves thickness "0", which marks nothing, so only the 115 line is drawn.
            f.Button3.PerformClick()
            f.ComboBox3.Text = "115"
            f.Button2.PerformClick()
            Assert.NotNull(f.PictureBox1.Image)
            Assert.True(ÄrVit(f, 300, 145))
            Assert.False(ÄrVit(f, 308, 50))
            Assert.False(ÄrVit(f, 300, 169))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SkickaFyllerFörvärmningIHeatInputOchWps()
        Dim f = NyttFönster()
        Try
            f.TextBox14.Text = "100"
            f.TextBox15.Text = "150"
            Using SvaraNästaDialog()
                f.Button5.PerformClick()
            End Using
            Dim heatinput = Global.SelriLia.My.MyProject.Forms.Beräkning_heatinput
            Assert.Equal("100", heatinput.TextBox101A.Text)
            Assert.Equal("150", heatinput.TextBox102A.Text)
            Dim wps = Global.SelriLia.My.MyProject.Forms.WPS
            Assert.Equal("100", wps.TextBox170.Text)
            Assert.Equal("150", wps.TextBox171.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SparadBildHarValtFormat()
        Dim f = NyttFönster()
        Dim mapp = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(mapp)
        Try
            f.ComboBox2.Text = "3,0"
            f.ComboBox3.Text = "100"
            f.Button2.PerformClick()
            For Each fall In {({".png", "89-50-4E-47"}), ({".gif", "47-49-46-38"}), ({".jpg", "FF-D8-FF"}), ({".bmp", "42-4D"})}
                Dim fil = Path.Combine(mapp, "diagram" & fall(0))
                f.SaveFileDialog1.FileName = fil
                Using SvaraNästaDialog()
                    f.ToolStripButton13.PerformClick()
                End Using
                Dim början = File.ReadAllBytes(fil).Take(fall(1).Split("-"c).Length).ToArray()
                Assert.Equal(fall(1), BitConverter.ToString(början))
            Next
        Finally
            f.Dispose()
            Directory.Delete(mapp, True)
        End Try
    End Sub

End Class
