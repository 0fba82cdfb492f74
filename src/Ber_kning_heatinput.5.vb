' Computes welding heat input on a Windows form from the values typed into its boxes, and turns a
' result into a range of speeds. One click handler runs a chain of guarded steps, each tied to one
' radio button. The manual and zig-zag steps compute energy per length and convert a length over a
' time into mm per minute. The conversion steps widen the energy by a percentage spread and derive
' a lower and an upper speed. Results go back into the same boxes that later steps read, and each
' step checks Button4.CanSelect() and hides Button4, so at most one step completes per click.
Imports Rhino
Imports System.ServiceModel
Imports System.Web.Services
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Object
Imports System.Math
Imports System.Data.SqlClient

Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Try block is independent: a failed conversion shows a message and the click goes on to
    ''' the next block. CanSelect() turns false once Button4 is hidden, because a hidden control
    ''' cannot be selected, and that is what skips the remaining blocks after one succeeds.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Integer codes assigned later are stored as their text, so 138 becomes "138".
        Dim sparadMetod As String = ""
        'Manuell
        Try
            If RadioButton2.Checked = True And Button4.CanSelect() Then
                ' Shows RadioButton4, relabelled and highlighted, as the conversion option once a
                ' manual result exists.
                RadioButton4.Show()
                RadioButton4.Text = "Gör om till WPS"
                RadioButton4.BackColor = System.Drawing.Color.GreenYellow
                RadioButton4.ForeColor = System.Drawing.Color.Black
                'Svetshastighet i mm(min)
                Dim sträckenergi As Single 'skapa variabel
                ' Energy per length is the product of the two boxes and the time in TextBox3B,
                ' divided by the length in TextBox59A and scaled by 0.001. For example, 200 × 25 ×
                ' 60 / 300 × 0.001 = 1.0, and with 0.8 in TextBox50A the next line gives 0.80.
                sträckenergi = (TextBox54A.Text * TextBox56A.Text * TextBox3B.Text / TextBox59A.Text) * 0.001
                TextBox62A.Text = sträckenergi * TextBox50A.Text
                ' Replaces the length with a speed per minute, so it must come after the energy,
                ' which still divides by the length: 300 mm over 60 s gives 300 / 60 × 60 = 300.0.
                TextBox59A.Text = TextBox59A.Text / TextBox3B.Text * 60
                TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                TextBox62A.Text = FormatNumber(TextBox62A.Text, 2)
                Label14A.Text = ("sträckenergi mm min")
                Button4.Hide()
            End If
        Catch ex As Exception
            ' An empty or non-numeric box makes the implicit text-to-number conversion throw. Any
            ' box written before the failing line keeps its new value, and Button4 stays visible,
            ' so later blocks are still checked.
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton12.Checked = True And Button4.CanSelect() Then
                Dim sträckenergi As Single 'skapa variabel
                ' Same formula as the manual step, but with TextBox55A as the second factor.
                sträckenergi = (TextBox54A.Text * TextBox55A.Text * TextBox3B.Text / TextBox59A.Text) * 0.001
                ' Keeps the unconverted length in TextBox60A, because the RadioButton13 step
                ' divides by that box.
                TextBox60A.Text = TextBox59A.Text
                TextBox62A.Text = sträckenergi * TextBox50A.Text
                TextBox59A.Text = TextBox59A.Text / TextBox3B.Text * 60
                TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                TextBox62A.Text = FormatNumber(TextBox62A.Text, 2)
                Label14A.Text = ("sträckenergi mm min")
                ComboBox4A.SelectedItem = Nothing
                Button4.Hide()
                ' Moves focus to RadioButton13, the option whose step uses the other pair of
                ' boxes.
                RadioButton13.Select()
                sparadMetod = 138 'tjockplåt manuell
            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton13.Checked = True And Button4.CanSelect() Then
                Dim sträckenergi As Single 'skapa variabel
                ' Second pass: it uses TextBox56A and TextBox57A with the length held in
                ' TextBox60A and writes to TextBox63A, so TextBox62A keeps the first-pass result.
                sträckenergi = (TextBox56A.Text * TextBox57A.Text * TextBox3B.Text / TextBox60A.Text * 0.001)
                TextBox63A.Text = sträckenergi * TextBox50A.Text
                TextBox60A.Text = TextBox60A.Text / TextBox3B.Text * 60
                TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                TextBox63A.Text = FormatNumber(TextBox63A.Text, 2)
                Label14A.Text = ("sträckenergi mm min")
                Button4.Hide()
                RadioButton12.Select()
                ' Button24 is shown only once this second pass has finished.
                Button24.Show()
                Button24.Select()
            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        'Zig zag
        Try
            If RadioButton14.Checked = True And Button4.CanSelect() Then
                Dim sträckenergi As Single 'skapa variabel
                ' The zig-zag pair mirrors the RadioButton12 and RadioButton13 steps, using
                ' RadioButton14 and RadioButton15 and storing code 121.
                sträckenergi = (TextBox54A.Text * TextBox55A.Text * TextBox3B.Text / TextBox59A.Text) * 0.001
                TextBox60A.Text = TextBox59A.Text
                TextBox62A.Text = sträckenergi * TextBox50A.Text
                TextBox59A.Text = TextBox59A.Text / TextBox3B.Text * 60
                TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                TextBox62A.Text = FormatNumber(TextBox62A.Text, 2)
                Label14A.Text = ("sträckenergi mm min")
                ComboBox4A.SelectedItem = Nothing
                Button4.Hide()
                RadioButton15.Select()
                sparadMetod = 121
            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        Try
            If RadioButton15.Checked = True And Button4.CanSelect() Then
                Dim sträckenergi As Single 'skapa variabel
                sträckenergi = (TextBox56A.Text * TextBox57A.Text * TextBox3B.Text / TextBox60A.Text * 0.001)
                TextBox63A.Text = sträckenergi * TextBox50A.Text
                TextBox60A.Text = TextBox60A.Text / TextBox3B.Text * 60
                TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                TextBox63A.Text = FormatNumber(TextBox63A.Text, 2)
                Label14A.Text = ("sträckenergi mm min")
                Button4.Hide()
                RadioButton14.Select()
                Button24.Show()
                Button24.Select()
            End If
        Catch ex As Exception
            MsgBox("OBS Ni har förmodligen glömt att fylla i amperen,volten,svetslängd eller tid")
        End Try
        'Gör om till WPS
        Try
            If RadioButton3.Checked = True And Button4.CanSelect() Then
                TextBox55A.Text = TextBox55A.Text
                TextBox54A.Text = TextBox54A.Text
                TextBox57A.Text = TextBox57A.Text
                TextBox56A.Text = TextBox56A.Text

                ' The spread is a percentage of the current energy. With 1.00 in TextBox62A and 10
                ' in TextBox4B it is 0.1, so TextBox63A becomes 1.10 and TextBox62A 0.90.
                Dim spridning As Single = TextBox62A.Text * TextBox4B.Text * 0.01
                TextBox63A.Text = TextBox62A.Text + spridning
                TextBox62A.Text = TextBox62A.Text - spridning

                ' Power is the product of a pair times 0.06. For example, 250 × 28 × 0.06 = 420.
                Dim effektÖvre As Single = TextBox55A.Text * TextBox57A.Text * 0.06
                Dim energiUndre As Single
                Dim energiÖvre As Single
                Dim effektUndre As Single = TextBox54A.Text * TextBox56A.Text * 0.06
                ' Dividing each energy by TextBox50A removes the factor applied in the first pass.
                ' Speed is power over that energy, for example 420 / (1.10 / 0.8) ≈ 305.5.
                energiUndre = TextBox62A.Text / TextBox50A.Text
                energiÖvre = TextBox63A.Text / TextBox50A.Text
                TextBox59A.Text = effektÖvre / energiÖvre
                TextBox60A.Text = effektUndre / energiUndre
                TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                TextBox62A.Text = FormatNumber(TextBox62A.Text, 2)
                TextBox63A.Text = FormatNumber(TextBox63A.Text, 2)
                Button4.Hide()
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                ' Swapping only when the upper speed is not below the lower one leaves the smaller
                ' speed in TextBox59A and the larger in TextBox60A in both cases.
                If hastighetÖvre >= hastighetUndre Then
                    TextBox60A.Text = hastighetÖvre
                    TextBox59A.Text = hastighetUndre
                    TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                    TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                End If
            End If
        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try
        Try
            If RadioButton4.Checked = True And Button4.CanSelect() Then
                ' The spread and the reference box are read before any box is rewritten, so an
                ' empty one stops the click before the tolerances are applied.
                Dim spridning As Single = TextBox62A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox50A.Text)
                ' CDbl is needed because + on two strings joins them: "200" + "10" would give
                ' "20010" instead of 210. The upper value is taken from the base box before the
                ' next line lowers that box.
                TextBox55A.Text = CDbl(TextBox54A.Text) + CDbl(TextBox1B.Text)
                ' Minus on text converts both operands to numbers, so the lower bound needs no
                ' CDbl.
                TextBox54A.Text = TextBox54A.Text - TextBox11B.Text
                TextBox57A.Text = CDbl(TextBox56A.Text) + CDbl(TextBox2B.Text)
                TextBox56A.Text = TextBox56A.Text - TextBox12B.Text

                ' Text plus a Single adds numerically, so the spread widens the energy on both
                ' sides.
                TextBox63A.Text = TextBox62A.Text + spridning
                TextBox62A.Text = TextBox62A.Text - spridning

                Dim effektÖvre As Single = TextBox55A.Text * TextBox57A.Text * 0.06
                Dim energiUndre As Single
                Dim energiÖvre As Single
                Dim effektUndre As Single
                ' Both energies divide by the reference read before the boxes were rewritten.
                energiUndre = TextBox62A.Text / referens
                energiÖvre = TextBox63A.Text / referens
                TextBox59A.Text = effektÖvre / energiÖvre
                ' The lower power uses TextBox54A and TextBox56A after they were reduced by
                ' TextBox11B and TextBox12B.
                effektUndre = TextBox54A.Text * TextBox56A.Text * 0.06
                TextBox60A.Text = effektUndre / energiUndre
                TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                TextBox62A.Text = FormatNumber(TextBox62A.Text, 2)
                TextBox63A.Text = FormatNumber(TextBox63A.Text, 2)

                Button4.Hide()
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                If hastighetÖvre >= hastighetUndre Then
                    TextBox60A.Text = hastighetÖvre
                    TextBox59A.Text = hastighetUndre
                    TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                    TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                    ' TextBox3B and Label3B are cleared only on this branch. When the upper speed
                    ' comes out smaller, the time box keeps its value.
                    TextBox3B.Clear()
                    Label3B.ResetText()
                End If
            End If
        Catch ex As Exception
            MsgBox("OBS fyll i alla markerade rutor")
        End Try

        Try
            ' Same tolerance conversion as the RadioButton4 step, except that TextBox3B is never
            ' cleared and a failure shows a different message.
            If RadioButton5.Checked = True And Button4.CanSelect() Then
                Dim spridning As Single = TextBox62A.Text * TextBox4B.Text * 0.01
                Dim referens As Double = CDbl(TextBox50A.Text)
                ' As in the RadioButton4 step, CDbl forces numeric addition, and the upper values
                ' come from the base boxes before those are lowered.
                TextBox55A.Text = CDbl(TextBox54A.Text) + CDbl(TextBox1B.Text)
                TextBox54A.Text = TextBox54A.Text - TextBox11B.Text
                TextBox57A.Text = CDbl(TextBox56A.Text) + CDbl(TextBox2B.Text)
                TextBox56A.Text = TextBox56A.Text - TextBox12B.Text

                TextBox63A.Text = TextBox62A.Text + spridning
                TextBox62A.Text = TextBox62A.Text - spridning

                Dim effektÖvre As Single = TextBox55A.Text * TextBox57A.Text * 0.06
                Dim energiUndre As Single
                Dim energiÖvre As Single
                Dim effektUndre As Single
                energiUndre = TextBox62A.Text / referens
                energiÖvre = TextBox63A.Text / referens
                TextBox59A.Text = effektÖvre / energiÖvre
                effektUndre = TextBox54A.Text * TextBox56A.Text * 0.06
                TextBox60A.Text = effektUndre / energiUndre
                TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                TextBox62A.Text = FormatNumber(TextBox62A.Text, 2)
                TextBox63A.Text = FormatNumber(TextBox63A.Text, 2)

                Button4.Hide()
                Dim hastighetÖvre As Single = effektÖvre / energiÖvre
                Dim hastighetUndre As Single = effektUndre / energiUndre
                ' The same swap keeps the smaller speed in TextBox59A and the larger in
                ' TextBox60A.
                If hastighetÖvre >= hastighetUndre Then
                    TextBox60A.Text = hastighetÖvre
                    TextBox59A.Text = hastighetUndre
                    TextBox59A.Text = FormatNumber(TextBox59A.Text, 1)
                    TextBox60A.Text = FormatNumber(TextBox60A.Text, 1)
                End If
            End If
        Catch ex As Exception
            MsgBox("OBS  rensa raden och skriv in nya värden")
        End Try


        ' Only the first-run blocks set sparadMetod, so the combo box text changes only after one of
        ' those runs.
        If sparadMetod <> "" Then
            ComboBox4A.Text = sparadMetod
        End If
    End Sub
End Class
