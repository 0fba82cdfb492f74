' Copies heat-input calculation data from this form onto the second WPS page and moves the user
' between the program's forms. The main send handler reads ninety values from the A-suffixed text
' boxes and combo boxes into the Svetsdata198 to Svetsdata287 variables. These live outside the
' handler, so the values survive after it ends. It writes them back, copies them into WPS_sid2
' text boxes, then shows that page and hides this one. The navigation handlers call forms by their
' type names, which in VB means the default instances, so values written to a form through its
' name are what the user later sees there. The two radio button handlers restyle the B-suffixed
' inputs to mark which field the chosen calculation needs.
Imports System.Drawing.Text


Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the six input rows to WPS page 2. It stores every value in a Svetsdata variable,
    ''' restores the controls from those variables, fills the matching WPS_sid2 boxes, confirms with
    ''' a message, then switches forms. All of this runs inside one Try, so the order matters for
    ''' what survives a failure.
    ''' </summary>
    Private Sub SkickarTillRaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkickarTillRaderToolStripMenuItem.Click
        ' The Catch below is empty. If any step throws, the assignments already made stay in place
        ' and the later steps are skipped without notice, including the message, the page switch
        ' and the closing of Värmebehandling.
        Try
            'Förs visa Heatinput bladet med 3st sekventiella symboler och sedan skriva värdet i sid2 rad 13-18
            ToolStripDropDownButton1.BackColor = Color.Silver
            SkickarTillRaderToolStripMenuItem.BackColor = Color.Silver
            'Bland mekaniserades MAG
            Svetsdata198 = TextBox4A.Text
            TextBox4A.Text = Svetsdata198
            Me.Visible = True
            ' WPS_sid2 is the form's default instance, the same object shown at the end of this
            ' handler, so this text is visible once the page opens.
            WPS_sid2.TextBox103z.Text = Svetsdata198

            '================Svets1=================================================
            'Bland mekaniserades MAG
            Svetsdata198 = TextBox4A.Text
            ' Each source follows one rule: TextBoxNA feeds Svetsdata(N+194), for example
            ' TextBox6A to Svetsdata200 and TextBox93A to Svetsdata287. The six combo boxes take
            ' the slots text boxes 5, 20, 35, 50, 65 and 80 would have: ComboBox1A gives 199
            ' (5+194), ComboBox2A gives 214, ComboBox3A gives 229, and so on at steps of 15.
            Svetsdata199 = ComboBox1A.Text
            Svetsdata200 = TextBox6A.Text
            Svetsdata201 = TextBox7A.Text
            Svetsdata202 = TextBox8A.Text
            Svetsdata203 = TextBox9A.Text
            Svetsdata204 = TextBox10A.Text
            Svetsdata205 = TextBox11A.Text
            Svetsdata206 = TextBox12A.Text
            Svetsdata207 = TextBox13A.Text
            Svetsdata208 = TextBox14A.Text
            Svetsdata209 = TextBox15A.Text
            Svetsdata210 = TextBox16A.Text
            Svetsdata211 = TextBox17A.Text
            Svetsdata212 = TextBox18A.Text
            Svetsdata213 = TextBox19A.Text
            Svetsdata214 = ComboBox2A.Text
            Svetsdata215 = TextBox21A.Text
            Svetsdata216 = TextBox22A.Text
            Svetsdata217 = TextBox23A.Text
            Svetsdata218 = TextBox24A.Text
            Svetsdata219 = TextBox25A.Text
            Svetsdata220 = TextBox26A.Text
            Svetsdata221 = TextBox27A.Text
            Svetsdata222 = TextBox28A.Text
            Svetsdata223 = TextBox29A.Text
            Svetsdata224 = TextBox30A.Text

            ' Continues the same N+194 rule, so TextBox31A lands in Svetsdata225.
            Svetsdata225 = TextBox31A.Text
            Svetsdata226 = TextBox32A.Text
            Svetsdata227 = TextBox33A.Text
            Svetsdata228 = TextBox34A.Text
            Svetsdata229 = ComboBox3A.Text
            Svetsdata230 = TextBox36A.Text
            Svetsdata231 = TextBox37A.Text
            Svetsdata232 = TextBox38A.Text
            Svetsdata233 = TextBox39A.Text
            Svetsdata234 = TextBox40A.Text
            Svetsdata235 = TextBox41A.Text
            Svetsdata236 = TextBox42A.Text
            Svetsdata237 = TextBox43A.Text
            Svetsdata238 = TextBox44A.Text
            Svetsdata239 = TextBox45A.Text
            Svetsdata240 = TextBox46A.Text
            Svetsdata241 = TextBox47A.Text
            Svetsdata242 = TextBox48A.Text
            Svetsdata243 = TextBox49A.Text
            ' The fourth combo box sits at 244, which is 229 + 15, keeping the 15-value row
            ' spacing.
            Svetsdata244 = ComboBox4A.Text
            Svetsdata245 = TextBox51A.Text
            Svetsdata246 = TextBox52A.Text
            Svetsdata247 = TextBox53A.Text
            Svetsdata248 = TextBox54A.Text
            Svetsdata249 = TextBox55A.Text
            Svetsdata250 = TextBox56A.Text
            Svetsdata251 = TextBox57A.Text
            Svetsdata252 = TextBox58A.Text
            Svetsdata253 = TextBox59A.Text
            Svetsdata254 = TextBox60A.Text
            Svetsdata255 = TextBox61A.Text
            Svetsdata256 = TextBox62A.Text
            Svetsdata257 = TextBox63A.Text
            Svetsdata258 = TextBox64A.Text
            Svetsdata259 = ComboBox5A.Text
            Svetsdata260 = TextBox66A.Text
            Svetsdata261 = TextBox67A.Text
            Svetsdata262 = TextBox68A.Text
            Svetsdata263 = TextBox69A.Text
            Svetsdata264 = TextBox70A.Text
            Svetsdata265 = TextBox71A.Text
            Svetsdata266 = TextBox72A.Text
            Svetsdata267 = TextBox73A.Text
            Svetsdata268 = TextBox74A.Text
            Svetsdata269 = TextBox75A.Text
            Svetsdata270 = TextBox76A.Text
            Svetsdata271 = TextBox77A.Text
            Svetsdata272 = TextBox78A.Text
            Svetsdata273 = TextBox79A.Text
            ' ComboBox6A at Svetsdata274 starts the last row, which runs to TextBox93A at 287 and
            ' so holds 14 values instead of 15.
            Svetsdata274 = ComboBox6A.Text
            Svetsdata275 = TextBox81A.Text
            Svetsdata276 = TextBox82A.Text
            Svetsdata277 = TextBox83A.Text
            Svetsdata278 = TextBox84A.Text
            Svetsdata279 = TextBox85A.Text
            Svetsdata280 = TextBox86A.Text
            Svetsdata281 = TextBox87A.Text
            Svetsdata282 = TextBox88A.Text
            Svetsdata283 = TextBox89A.Text
            Svetsdata284 = TextBox90A.Text
            Svetsdata285 = TextBox91A.Text
            Svetsdata286 = TextBox92A.Text
            Svetsdata287 = TextBox93A.Text


            ' Writes the stored values back into the controls they came from, in the same order.
            ' The form therefore shows exactly what the Svetsdata variables now hold.
            TextBox4A.Text = Svetsdata198
            ComboBox1A.Text = Svetsdata199
            TextBox6A.Text = Svetsdata200
            TextBox7A.Text = Svetsdata201
            TextBox8A.Text = Svetsdata202
            TextBox9A.Text = Svetsdata203
            TextBox10A.Text = Svetsdata204

            TextBox11A.Text = Svetsdata205
            TextBox12A.Text = Svetsdata206

            TextBox13A.Text = Svetsdata207
            TextBox14A.Text = Svetsdata208
            TextBox15A.Text = Svetsdata209
            TextBox16A.Text = Svetsdata210
            TextBox17A.Text = Svetsdata211
            TextBox18A.Text = Svetsdata212
            TextBox19A.Text = Svetsdata213
            ComboBox2A.Text = Svetsdata214

            TextBox21A.Text = Svetsdata215
            TextBox22A.Text = Svetsdata216
            TextBox23A.Text = Svetsdata217
            TextBox24A.Text = Svetsdata218
            TextBox25A.Text = Svetsdata219
            TextBox26A.Text = Svetsdata220
            TextBox27A.Text = Svetsdata221

            TextBox28A.Text = Svetsdata222
            TextBox29A.Text = Svetsdata223


            TextBox30A.Text = Svetsdata224
            TextBox31A.Text = Svetsdata225
            TextBox32A.Text = Svetsdata226
            TextBox33A.Text = Svetsdata227
            TextBox34A.Text = Svetsdata228
            ComboBox3A.Text = Svetsdata229

            TextBox36A.Text = Svetsdata230
            TextBox37A.Text = Svetsdata231
            TextBox38A.Text = Svetsdata232
            TextBox39A.Text = Svetsdata233
            TextBox40A.Text = Svetsdata234
            TextBox41A.Text = Svetsdata235
            TextBox42A.Text = Svetsdata236
            TextBox43A.Text = Svetsdata237
            TextBox44A.Text = Svetsdata238
            TextBox45A.Text = Svetsdata239
            TextBox46A.Text = Svetsdata240
            TextBox47A.Text = Svetsdata241
            TextBox48A.Text = Svetsdata242
            TextBox49A.Text = Svetsdata243
            ComboBox4A.Text = Svetsdata244

            TextBox51A.Text = Svetsdata245
            TextBox52A.Text = Svetsdata246
            TextBox53A.Text = Svetsdata247
            TextBox54A.Text = Svetsdata248
            TextBox55A.Text = Svetsdata249
            TextBox56A.Text = Svetsdata250
            TextBox57A.Text = Svetsdata251
            TextBox58A.Text = Svetsdata252
            TextBox59A.Text = Svetsdata253
            TextBox60A.Text = Svetsdata254
            TextBox61A.Text = Svetsdata255
            TextBox62A.Text = Svetsdata256
            TextBox63A.Text = Svetsdata257
            TextBox64A.Text = Svetsdata258
            ComboBox5A.Text = Svetsdata259

            TextBox66A.Text = Svetsdata260
            TextBox67A.Text = Svetsdata261
            TextBox68A.Text = Svetsdata262
            TextBox69A.Text = Svetsdata263
            TextBox70A.Text = Svetsdata264
            TextBox71A.Text = Svetsdata265
            TextBox72A.Text = Svetsdata266
            TextBox73A.Text = Svetsdata267
            TextBox74A.Text = Svetsdata268
            TextBox75A.Text = Svetsdata269
            TextBox76A.Text = Svetsdata270
            TextBox77A.Text = Svetsdata271
            TextBox78A.Text = Svetsdata272
            TextBox79A.Text = Svetsdata273
            ComboBox6A.Text = Svetsdata274

            TextBox81A.Text = Svetsdata275
            TextBox82A.Text = Svetsdata276
            TextBox83A.Text = Svetsdata277
            TextBox84A.Text = Svetsdata278
            TextBox85A.Text = Svetsdata279
            TextBox86A.Text = Svetsdata280
            TextBox87A.Text = Svetsdata281
            TextBox88A.Text = Svetsdata282
            TextBox89A.Text = Svetsdata283
            TextBox90A.Text = Svetsdata284
            TextBox91A.Text = Svetsdata285
            TextBox92A.Text = Svetsdata286
            TextBox93A.Text = Svetsdata287


            ' Keeps this form visible while page 2 is filled. It is hidden only after the copy
            ' completes.
            Me.Visible = True
            'Sätter värdena i Textbox rad 13-18 sid2
            WPS_sid2.TextBox103z.Text = Svetsdata198

            ' Each destination row spans 16 box numbers, and this handler writes 15 of them,
            ' skipping 104z, 120z, 136z, 152z, 168z and 184z. Within a row, the combo box value
            ' goes to the third number and the text box value after it goes to the second. Row
            ' one: ComboBox1A → Svetsdata199 → TextBox106z, and TextBox6A → Svetsdata200 →
            ' TextBox105z. Everything after that continues in ascending order.
            WPS_sid2.TextBox106z.Text = Svetsdata199
            WPS_sid2.TextBox105z.Text = Svetsdata200
            WPS_sid2.TextBox107z.Text = Svetsdata201
            WPS_sid2.TextBox108z.Text = Svetsdata202

            WPS_sid2.TextBox109z.Text = Svetsdata203
            WPS_sid2.TextBox110z.Text = Svetsdata204
            WPS_sid2.TextBox111z.Text = Svetsdata205
            WPS_sid2.TextBox112z.Text = Svetsdata206
            WPS_sid2.TextBox113z.Text = Svetsdata207

            WPS_sid2.TextBox114z.Text = Svetsdata208
            WPS_sid2.TextBox115z.Text = Svetsdata209
            WPS_sid2.TextBox116z.Text = Svetsdata210
            WPS_sid2.TextBox117z.Text = Svetsdata211

            WPS_sid2.TextBox118z.Text = Svetsdata212
            WPS_sid2.TextBox119z.Text = Svetsdata213
            ' Row two starts here with the same swap: Svetsdata214 (ComboBox2A) goes to 122z and
            ' Svetsdata215 to 121z. After that, 216 → 123z, 217 → 124z and so on up to 228 → 135z.
            WPS_sid2.TextBox122z.Text = Svetsdata214
            WPS_sid2.TextBox121z.Text = Svetsdata215
            WPS_sid2.TextBox123z.Text = Svetsdata216

            WPS_sid2.TextBox124z.Text = Svetsdata217
            WPS_sid2.TextBox125z.Text = Svetsdata218
            WPS_sid2.TextBox126z.Text = Svetsdata219
            WPS_sid2.TextBox127z.Text = Svetsdata220
            WPS_sid2.TextBox128z.Text = Svetsdata221
            WPS_sid2.TextBox129z.Text = Svetsdata222

            WPS_sid2.TextBox130z.Text = Svetsdata223
            WPS_sid2.TextBox131z.Text = Svetsdata224
            WPS_sid2.TextBox132z.Text = Svetsdata225
            WPS_sid2.TextBox133z.Text = Svetsdata226
            WPS_sid2.TextBox134z.Text = Svetsdata227
            WPS_sid2.TextBox135z.Text = Svetsdata228

            ' Row three, traced: ComboBox3A → Svetsdata229 → TextBox138z; TextBox36A →
            ' Svetsdata230 → TextBox137z; TextBox37A → Svetsdata231 → TextBox139z. The row ends
            ' with TextBox49A → Svetsdata243 → TextBox151z.
            WPS_sid2.TextBox138z.Text = Svetsdata229
            WPS_sid2.TextBox137z.Text = Svetsdata230
            WPS_sid2.TextBox139z.Text = Svetsdata231
            WPS_sid2.TextBox140z.Text = Svetsdata232
            WPS_sid2.TextBox141z.Text = Svetsdata233
            WPS_sid2.TextBox142z.Text = Svetsdata234
            WPS_sid2.TextBox143z.Text = Svetsdata235
            WPS_sid2.TextBox144z.Text = Svetsdata236
            WPS_sid2.TextBox145z.Text = Svetsdata237
            WPS_sid2.TextBox146z.Text = Svetsdata238
            WPS_sid2.TextBox147z.Text = Svetsdata239
            WPS_sid2.TextBox148z.Text = Svetsdata240
            WPS_sid2.TextBox149z.Text = Svetsdata241
            WPS_sid2.TextBox150z.Text = Svetsdata242
            WPS_sid2.TextBox151z.Text = Svetsdata243

            ' Row four follows the same pattern: 244 → 154z, 245 → 153z, then 246 to 258 go to
            ' 155z to 167z.
            WPS_sid2.TextBox154z.Text = Svetsdata244
            WPS_sid2.TextBox153z.Text = Svetsdata245
            WPS_sid2.TextBox155z.Text = Svetsdata246
            WPS_sid2.TextBox156z.Text = Svetsdata247
            WPS_sid2.TextBox157z.Text = Svetsdata248
            WPS_sid2.TextBox158z.Text = Svetsdata249
            WPS_sid2.TextBox159z.Text = Svetsdata250
            WPS_sid2.TextBox160z.Text = Svetsdata251
            WPS_sid2.TextBox161z.Text = Svetsdata252
            WPS_sid2.TextBox162z.Text = Svetsdata253
            WPS_sid2.TextBox163z.Text = Svetsdata254
            WPS_sid2.TextBox164z.Text = Svetsdata255
            WPS_sid2.TextBox165z.Text = Svetsdata256
            WPS_sid2.TextBox166z.Text = Svetsdata257
            WPS_sid2.TextBox167z.Text = Svetsdata258

            ' Row five: 259 → 170z, 260 → 169z, then 261 to 273 go to 171z to 183z.
            WPS_sid2.TextBox170z.Text = Svetsdata259
            WPS_sid2.TextBox169z.Text = Svetsdata260
            WPS_sid2.TextBox171z.Text = Svetsdata261
            WPS_sid2.TextBox172z.Text = Svetsdata262
            WPS_sid2.TextBox173z.Text = Svetsdata263
            WPS_sid2.TextBox174z.Text = Svetsdata264
            WPS_sid2.TextBox175z.Text = Svetsdata265
            WPS_sid2.TextBox176z.Text = Svetsdata266
            WPS_sid2.TextBox177z.Text = Svetsdata267
            WPS_sid2.TextBox178z.Text = Svetsdata268
            WPS_sid2.TextBox179z.Text = Svetsdata269
            WPS_sid2.TextBox180z.Text = Svetsdata270
            WPS_sid2.TextBox181z.Text = Svetsdata271
            WPS_sid2.TextBox182z.Text = Svetsdata272
            WPS_sid2.TextBox183z.Text = Svetsdata273

            ' The last row has 14 values, so it ends at TextBox198z with Svetsdata287: 274 → 186z,
            ' 275 → 185z, then 276 to 287 go to 187z to 198z.
            WPS_sid2.TextBox186z.Text = Svetsdata274
            WPS_sid2.TextBox185z.Text = Svetsdata275
            WPS_sid2.TextBox187z.Text = Svetsdata276
            WPS_sid2.TextBox188z.Text = Svetsdata277
            WPS_sid2.TextBox189z.Text = Svetsdata278
            WPS_sid2.TextBox190z.Text = Svetsdata279
            WPS_sid2.TextBox191z.Text = Svetsdata280
            WPS_sid2.TextBox192z.Text = Svetsdata281
            WPS_sid2.TextBox193z.Text = Svetsdata282
            WPS_sid2.TextBox194z.Text = Svetsdata283
            WPS_sid2.TextBox195z.Text = Svetsdata284
            WPS_sid2.TextBox196z.Text = Svetsdata285
            WPS_sid2.TextBox197z.Text = Svetsdata286
            WPS_sid2.TextBox198z.Text = Svetsdata287

            ' This line is reached only when every copy above succeeded, so the message confirms a
            ' complete transfer.
            MsgBox("Skickat till WPS sid 2 rad 13-18")
            ' HeatinputB is a separate new form object. The Show call on the next line uses the
            ' WPS_sid2 default instance instead, which is the object holding the copied values.
            Dim HeatinputB As WPS_sid2 = New WPS_sid2
            WPS_sid2.Show()
            ' Hide keeps this form and its entries, so the default instance shows the same values
            ' when it is opened again.
            Me.Hide()
            ' Closes the heat-treatment form's default instance as part of leaving this page.
            Värmebehandling.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the heat-treatment form's default instance and hides this one. Both keep their field
    ''' contents for the next switch.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        'öppnar Värmebehandlingen
        Dim Värmebehandling1 As Värmebehandling = New Värmebehandling
        Värmebehandling.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        'öppnar Schaeffler diagrammet
        Schaeffler.Show()
        ' Hides rather than closes, so the inputs on this form remain when the user comes back.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Setting Checked to True has the same effect as the user picking the radio button: it raises
    ''' CheckedChanged whenever the state actually changes.
    ''' </summary>
    Private Sub ÖppnaTwinArc1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖppnaTwinArc1ToolStripMenuItem.Click
        RadioButton14.Checked = True
    End Sub

    ''' <summary>
    ''' Like the twin-arc item, this menu item selects a calculation mode by checking RadioButton12.
    ''' </summary>
    Private Sub ÖppnaTandemArcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖppnaTandemArcToolStripMenuItem.Click
        RadioButton12.Checked = True
    End Sub

    ''' <summary>
    ''' Asks before ending the program; Application.Exit closes every open form.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        'avsluta
        Dim svar As Integer
        ' MsgBox returns a MsgBoxResult. The comparison below works because that value converts to
        ' the same Integer the variable holds.
        svar = MsgBox("Clicka Ja avsluta program, Clicka Nej stäng inte av", MsgBoxStyle.YesNo, "Avsluta program")
        If svar = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub


    ''' <summary>
    ''' Goes to the first WPS page's default instance. This form is hidden, so its data stays, and
    ''' the heat-treatment form is closed.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        ' Select moves focus to RadioButton10 and then to RadioButton11, so focus ends on
        ' RadioButton11.
        RadioButton10.Select()
        RadioButton11.Select()
        Dim nyavärden As WPS = New WPS
        WPS.Show()
        Me.Hide()
        Värmebehandling.Close()
    End Sub
    ''' <summary>
    ''' Unlike the handler above, this one calls Me.Close instead of Hide. This form ends rather
    ''' than waiting in the background with its entries.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        Dim nyavärden As WPS = New WPS
        WPS.Show()
        Me.Close()
        Värmebehandling.Close()
    End Sub
    ''' <summary>
    ''' Opens WPS page 2 without copying any data. It first makes sure Label15z is not blank.
    ''' </summary>
    Private Sub TillWPSSid2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TillWPSSid2ToolStripMenuItem.Click
        RadioButton10.Select()
        RadioButton11.Select()

        'Öppnar WPS sid2 
        If WPS_sid2.Label15z.Text = Nothing Then WPS_sid2.Label15z.Text = 2
        Dim nyavärden As WPS_sid2 = New WPS_sid2
        WPS_sid2.Show()
        Me.Hide()
        'Stänger Värmebehandling
        Värmebehandling.Close()

    End Sub
    ''' <summary>
    ''' Same destination as the item above, but it closes this form instead of hiding it and does
    ''' not touch Label15z.
    ''' </summary>
    Private Sub StängerSidanOchTillWPSSid2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StängerSidanOchTillWPSSid2ToolStripMenuItem.Click
        'OPPNAR NYA LAYOUTEN FÖR WPS
        Dim nyavärden As WPS_sid2 = New WPS_sid2
        WPS_sid2.Show()
        Me.Close()
        'Stänger Värmebehandling
        Värmebehandling.Close()

    End Sub


    ''' <summary>
    ''' Opens the file named by NamnMall_WPS in WordPad so the user can edit it by hand.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Try
            'När man vill komma åt filen via wordpat och skriva text i
            Dim psi As New ProcessStartInfo
            ' With UseShellExecute left at its default of true, the Windows shell resolves the
            ' bare WordPad name, so no full path is needed. The Catch shows any failure to start
            ' it in a message.
            psi.FileName = "Wordpad.EXE"
            ' The string held in NamnMall_WPS becomes WordPad's command line unchanged.
            psi.Arguments = NamnMall_WPS
            Process.Start(psi)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets up the layout for the time-based calculation. The handler does not read
    ''' RadioButton2.Checked, so it applies this layout on every state change, including when the
    ''' button is cleared.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' As in the send handler, the Catch is empty. A failure partway leaves some controls
        ' restyled and others not, with no message.
        Try
            ' ResetText returns each label to its default empty text. Label3B is left out of the
            ' reset because it gets a prompt below.
            Label1B.ResetText()
            Label2B.ResetText()

            Label4B.ResetText()
            Label5B.ResetText()
            Label6B.ResetText()
            Label7B.ResetText()
            Label8B.ResetText()

            Label44.Text = ""
            ' Giving a control the same Silver colour for background and text hides its contents
            ' without removing the control. TextBox1B, 2B, 4B, 11B and 12B are dimmed this way.
            Label9B.ForeColor = Color.Silver
            TextBox1B.BackColor = Color.Silver
            TextBox1B.ForeColor = Color.Silver
            TextBox2B.BackColor = Color.Silver
            TextBox2B.ForeColor = Color.Silver

            ' TextBox3B is the only input left readable, with a GreenYellow background and black
            ' text. This matches the seconds prompt set on Label3B.
            TextBox3B.BackColor = Color.GreenYellow
            TextBox3B.ForeColor = Color.Black
            TextBox4B.BackColor = Color.Silver
            TextBox4B.ForeColor = Color.Silver

            TextBox11B.BackColor = Color.Silver
            TextBox11B.ForeColor = Color.Silver
            TextBox12B.BackColor = Color.Silver
            TextBox12B.ForeColor = Color.Silver
            ' The prompts and the Label14A caption ("Svetslängd mm") match a calculation based on
            ' time and weld length.
            Label3B.Text = "Fyll i tid i sekunder"
            Label10B.Text = "Markera svetsmetod"
            Label10B.ForeColor = Color.Black
            Label10B.BackColor = Color.GreenYellow

            Label11A.Text = "Ampere" & vbCrLf & "  A"
            Label12A.Text = "Volt" & vbCrLf & "  V"
            Label14A.Text = "Svetslängd mm"

            ' RadioButton4 stays in place but is greyed out. The RadioButton3 handler instead
            ' hides it completely.
            RadioButton4.BackColor = Color.Silver
            RadioButton4.ForeColor = Color.Silver

            ' These two text boxes are set back to white here, while RadioButton13, RadioButton15
            ' and Button21 to Button26 are hidden.
            TextBox105A.BackColor = Color.White
            TextBox106A.BackColor = Color.White
            RadioButton13.Hide()
            RadioButton15.Hide()

            Button21.Hide()
            Button22.Hide()
            Button23.Hide()
            Button24.Hide()
            Button25.Hide()
            Button26.Hide()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Sets up the layout for varying the heat input by a percentage. Like the RadioButton2
    ''' handler, it runs on every state change, whether the button is being checked or cleared.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' The Catch is empty, so an exception stops the restyling partway through without notice.
        Try
            Label1B.ResetText()
            Label2B.ResetText()
            ' Here Label3B is cleared along with the other labels, because this mode gives no time
            ' prompt.
            Label3B.ResetText()
            Label4B.Text = "Variera sträckenergin"
            Label5B.ResetText()
            Label6B.ResetText()
            Label7B.ResetText()
            Label8B.ResetText()
            ' Label9B shows "%" in black, where the RadioButton2 handler dims the same label to
            ' Silver.
            Label9B.Text = "%"
            Label9B.ForeColor = Color.Black
            Label44.Text = ""

            Label11A.Text = "Ampere" & vbCrLf & "  A"
            Label12A.Text = "Volt" & vbCrLf & "  V"
            Label10B.Text = "Markera svetsmetod"
            Label10B.ForeColor = Color.Black
            Label10B.BackColor = Color.GreenYellow

            ' The caption switches from weld length to welding speed, matching a speed-based
            ' input.
            Label14A.Text = "Svetshastighet mm min"

            TextBox1B.BackColor = Color.Silver
            TextBox1B.ForeColor = Color.Silver
            TextBox2B.BackColor = Color.Silver
            TextBox2B.ForeColor = Color.Silver
            TextBox3B.BackColor = Color.Silver
            TextBox3B.ForeColor = Color.Silver
            ' TextBox4B is emptied and highlighted as the field to fill. This keeps a value left
            ' over from another mode from being taken as the percentage.
            TextBox4B.Text = ""
            TextBox4B.ForeColor = Color.Black
            TextBox4B.BackColor = Color.GreenYellow
            TextBox11B.BackColor = Color.Silver
            TextBox11B.ForeColor = Color.Silver
            TextBox12B.BackColor = Color.Silver
            TextBox12B.ForeColor = Color.Silver
            ' RadioButton4 is first greyed like the other unused inputs and then hidden further
            ' down, so it disappears entirely in this mode.
            RadioButton4.BackColor = Color.Silver
            RadioButton4.ForeColor = Color.Silver
            TextBox105A.BackColor = Color.White
            TextBox106A.BackColor = Color.White

            RadioButton13.Hide()
            RadioButton15.Hide()
            ' RadioButton4 is hidden in this mode only. The RadioButton2 handler leaves it visible
            ' but greyed.
            RadioButton4.Hide()
            Button21.Hide()
            Button22.Hide()
            Button23.Hide()
            Button24.Hide()
            Button25.Hide()
            Button26.Hide()

        Catch ex As Exception

        End Try
    End Sub
End Class
