Imports Rhino
Imports System.IO
Imports System.Drawing.Color
Imports System.Windows.Forms


Partial Public Class Lista1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the print preview of PrintDocument1 in landscape, in a 1200 by 900 pixel window.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click


        ' Every step of the preview, from replacing the print controller to closing the preview
        ' window, runs inside this Try, so a failure at any point ends the handler with a message
        ' box and keeps whatever document settings were already applied.
        Try
            ' Mono's print dialog leaves its own PrintController, which the preview would print with.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            ' Linking the document gives the preview something to draw; the pages themselves come
            ' from PrintDocument1's page events, which this handler only sets off by showing the
            ' dialog.
            PrintPreviewDialog1.Document = PrintDocument1
            ' The preview lays pages out when it is shown, so orientation must be set before
            ' ShowDialog or the preview comes out in portrait.
            PrintDocument1.DefaultPageSettings.Landscape = True ' landscape mode
            ' Sizes the preview's own window; without this it opens at its default size, which is
            ' small for a landscape page.
            PrintPreviewDialog1.TopLevelControl.Size() = New System.Drawing.Size(1200, 900)
            ' ShowDialog is modal, so the handler waits here until the preview closes; the
            ' landscape and controller settings stay on PrintDocument1 afterwards and still apply
            ' to a later print from the print button.
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            ' Preview or printer errors are shown to the user rather than closing the form.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints PrintDocument1 in landscape after the user picks a printer; nothing prints if the
    ''' dialog is cancelled.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Same pattern as the preview handler: any exception from building the dialog, choosing
        ' settings or printing is caught below and shown, so the form stays open.
        Try
            ' A fresh PrintDialog is built on every click, so the dialog keeps nothing between
            ' clicks beyond what it writes into PrintDocument1.
            Dim PrintDialog1 As New PrintDialog()
            ' Mono's preview leaves its own PrintController, which a print would go to.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            ' With the document attached, the dialog edits PrintDocument1's own printer settings,
            ' so the printer chosen here is the one the Print call below uses.
            PrintDialog1.Document = PrintDocument1
            ' Set before the dialog opens so the printer settings it shows start out in landscape.
            PrintDocument1.DefaultPageSettings.Landscape = True ' landscape mode

            ' Whether to print is decided only after this modal dialog closes, from the result it
            ' returns.
            Dim Res As DialogResult = PrintDialog1.ShowDialog()

            ' Only OK prints; Cancel or closing the dialog leaves the document unprinted.
            If Res = Windows.Forms.DialogResult.OK Then
                ' Print raises the document's page events and sends them to the chosen printer
                ' through the StandardPrintController set above, which shows no progress window of
                ' its own.
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            ' Errors from the dialog and from Print end here alike; the user sees the message and
            ' the form stays as it was.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves every field as one line of text, 217 lines in all: 24 TextBoxes, 2 ComboBoxes, 180 "c"
    ''' TextBoxes, then TextBox25 to TextBox35. The load handler reads the lines back by position,
    ''' so this order is the file format.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click


        ' A new dialog is made per click, so it does not return to the last folder used;
        ' InitialDirectory below decides where it opens.
        Dim SaveFileDialog1 As New SaveFileDialog
        ' Declared outside the Try so the writes inside it can use it; it is assigned only once
        ' the user has confirmed a file name.
        Dim stremW As StreamWriter

        ' Starts the dialog in the user's Documents folder each time.
        SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Puts the process's current directory back after the dialog closes, so a folder picked
        ' here does not change where relative paths resolve.
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.Filter = "Text[*.Txt*]|*.Txt|All Files[*.*|"
        ' The dialog rejects a name whose folder does not exist, so CreateText below is given a
        ' folder that was there when the dialog closed.
        SaveFileDialog1.CheckPathExists = True
        SaveFileDialog1.Title = "Save File"
        ' Cancelling or closing the dialog returns before anything is opened, so no file is
        ' created or replaced.
        If SaveFileDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The Try begins after the dialog, so the message box below reports errors from creating
        ' and writing the file, not from choosing its name.
        Try
            ' ".txt" is added to whatever name the dialog returns, so "weld1" becomes "weld1.txt".
            ' CreateText creates the file if it is missing, and otherwise replaces its existing
            ' text, so the file always holds a single 217-line record.
            stremW = File.CreateText(SaveFileDialog1.FileName & ".txt")
            ' Each WriteLine adds one line, so a field's position in the file is simply how many
            ' writes come before it, TextBox1 being first; CreateText writes UTF-8 and the load
            ' handler's OpenText reads UTF-8, so non-ASCII text comes back unchanged.
            stremW.WriteLine(TextBox1.Text)
            ' An empty box writes an empty line, which still takes up its position, so blank
            ' fields never shift the ones after them.
            stremW.WriteLine(TextBox2.Text)
            stremW.WriteLine(TextBox3.Text)
            stremW.WriteLine(TextBox4.Text)
            stremW.WriteLine(TextBox5.Text)
            stremW.WriteLine(TextBox6.Text)
            stremW.WriteLine(TextBox7.Text)
            stremW.WriteLine(TextBox8.Text)
            stremW.WriteLine(TextBox9.Text)
            stremW.WriteLine(TextBox10.Text)
            stremW.WriteLine(TextBox11.Text)
            stremW.WriteLine(TextBox12.Text)
            stremW.WriteLine(TextBox13.Text)
            stremW.WriteLine(TextBox14.Text)
            ' TextBox15 is position 15: in this first block each TextBox's number equals its
            ' position.
            stremW.WriteLine(TextBox15.Text)
            stremW.WriteLine(TextBox16.Text)
            stremW.WriteLine(TextBox17.Text)
            stremW.WriteLine(TextBox18.Text)
            stremW.WriteLine(TextBox19.Text)
            stremW.WriteLine(TextBox20.Text)
            stremW.WriteLine(TextBox21.Text)
            stremW.WriteLine(TextBox22.Text)
            stremW.WriteLine(TextBox23.Text)
            ' TextBox24 closes the first block at position 24, and the two ComboBoxes follow
            ' directly.
            stremW.WriteLine(TextBox24.Text)
            ' The ComboBoxes are saved by their displayed Text rather than by a selected index, at
            ' positions 25 and 26.
            stremW.WriteLine(ComboBox1.Text)
            stremW.WriteLine(ComboBox2.Text)

            ' The 180 "c" boxes run in numeric order from position 27 to 206, so any "c" box sits
            ' at 26 plus its number.
            stremW.WriteLine(TextBox1c.Text)
            stremW.WriteLine(TextBox2c.Text)
            stremW.WriteLine(TextBox3c.Text)
            stremW.WriteLine(TextBox4c.Text)
            stremW.WriteLine(TextBox5c.Text)
            stremW.WriteLine(TextBox6c.Text)
            stremW.WriteLine(TextBox7c.Text)
            stremW.WriteLine(TextBox8c.Text)
            stremW.WriteLine(TextBox9c.Text)
            stremW.WriteLine(TextBox10c.Text)
            stremW.WriteLine(TextBox11c.Text)
            stremW.WriteLine(TextBox12c.Text)
            ' TextBox13c is written at 26 + 13 = 39, and the load handler's thirteenth "c" read
            ' takes it back from there.
            stremW.WriteLine(TextBox13c.Text)
            stremW.WriteLine(TextBox14c.Text)
            stremW.WriteLine(TextBox15c.Text)
            stremW.WriteLine(TextBox16c.Text)
            stremW.WriteLine(TextBox17c.Text)
            stremW.WriteLine(TextBox18c.Text)
            stremW.WriteLine(TextBox19c.Text)
            stremW.WriteLine(TextBox20c.Text)
            stremW.WriteLine(TextBox21c.Text)
            stremW.WriteLine(TextBox22c.Text)
            stremW.WriteLine(TextBox23c.Text)
            stremW.WriteLine(TextBox24c.Text)
            stremW.WriteLine(TextBox25c.Text)
            stremW.WriteLine(TextBox26c.Text)
            stremW.WriteLine(TextBox27c.Text)
            stremW.WriteLine(TextBox28c.Text)
            stremW.WriteLine(TextBox29c.Text)
            stremW.WriteLine(TextBox30c.Text)
            stremW.WriteLine(TextBox31c.Text)
            stremW.WriteLine(TextBox32c.Text)
            stremW.WriteLine(TextBox33c.Text)
            stremW.WriteLine(TextBox34c.Text)
            stremW.WriteLine(TextBox35c.Text)
            stremW.WriteLine(TextBox36c.Text)
            stremW.WriteLine(TextBox37c.Text)
            ' Worked example: TextBox38c is at 26 + 38 = 64, the 64th line of the file.
            stremW.WriteLine(TextBox38c.Text)
            stremW.WriteLine(TextBox39c.Text)
            stremW.WriteLine(TextBox40c.Text)
            stremW.WriteLine(TextBox41c.Text)
            stremW.WriteLine(TextBox42c.Text)
            stremW.WriteLine(TextBox43c.Text)
            stremW.WriteLine(TextBox44c.Text)
            stremW.WriteLine(TextBox45c.Text)
            stremW.WriteLine(TextBox46c.Text)
            stremW.WriteLine(TextBox47c.Text)
            stremW.WriteLine(TextBox48c.Text)
            stremW.WriteLine(TextBox49c.Text)
            stremW.WriteLine(TextBox50c.Text)
            stremW.WriteLine(TextBox51c.Text)
            stremW.WriteLine(TextBox52c.Text)
            stremW.WriteLine(TextBox53c.Text)
            stremW.WriteLine(TextBox54c.Text)
            stremW.WriteLine(TextBox55c.Text)
            stremW.WriteLine(TextBox56c.Text)
            stremW.WriteLine(TextBox57c.Text)
            stremW.WriteLine(TextBox58c.Text)
            stremW.WriteLine(TextBox59c.Text)
            stremW.WriteLine(TextBox60c.Text)
            stremW.WriteLine(TextBox61c.Text)
            stremW.WriteLine(TextBox62c.Text)
            ' TextBox63c lands at 26 + 63 = 89.
            stremW.WriteLine(TextBox63c.Text)
            stremW.WriteLine(TextBox64c.Text)
            stremW.WriteLine(TextBox65c.Text)
            stremW.WriteLine(TextBox66c.Text)
            stremW.WriteLine(TextBox67c.Text)
            stremW.WriteLine(TextBox68c.Text)
            stremW.WriteLine(TextBox69c.Text)
            stremW.WriteLine(TextBox70c.Text)
            stremW.WriteLine(TextBox71c.Text)
            stremW.WriteLine(TextBox72c.Text)
            stremW.WriteLine(TextBox73c.Text)
            stremW.WriteLine(TextBox74c.Text)
            stremW.WriteLine(TextBox75c.Text)
            stremW.WriteLine(TextBox76c.Text)
            stremW.WriteLine(TextBox77c.Text)
            stremW.WriteLine(TextBox78c.Text)
            stremW.WriteLine(TextBox79c.Text)
            stremW.WriteLine(TextBox80c.Text)
            stremW.WriteLine(TextBox81c.Text)
            stremW.WriteLine(TextBox82c.Text)
            stremW.WriteLine(TextBox83c.Text)
            stremW.WriteLine(TextBox84c.Text)
            stremW.WriteLine(TextBox85c.Text)
            stremW.WriteLine(TextBox86c.Text)
            stremW.WriteLine(TextBox87c.Text)
            ' This write and its matching read both name TextBox88c directly, so removing or
            ' renaming the control in the designer makes both handlers fail to compile until the
            ' pair is updated together.
            stremW.WriteLine(TextBox88c.Text)
            stremW.WriteLine(TextBox89c.Text)
            stremW.WriteLine(TextBox90c.Text)
            stremW.WriteLine(TextBox91c.Text)
            stremW.WriteLine(TextBox92c.Text)
            stremW.WriteLine(TextBox93c.Text)
            stremW.WriteLine(TextBox94c.Text)
            stremW.WriteLine(TextBox95c.Text)
            stremW.WriteLine(TextBox96c.Text)
            stremW.WriteLine(TextBox97c.Text)
            stremW.WriteLine(TextBox98c.Text)
            stremW.WriteLine(TextBox99c.Text)
            ' TextBox100c lands at 26 + 100 = 126, where the load handler's hundredth "c" read
            ' picks it up.
            stremW.WriteLine(TextBox100c.Text)
            stremW.WriteLine(TextBox101c.Text)
            stremW.WriteLine(TextBox102c.Text)
            stremW.WriteLine(TextBox103c.Text)
            stremW.WriteLine(TextBox104c.Text)
            stremW.WriteLine(TextBox105c.Text)
            stremW.WriteLine(TextBox106c.Text)
            stremW.WriteLine(TextBox107c.Text)
            stremW.WriteLine(TextBox108c.Text)
            stremW.WriteLine(TextBox109c.Text)
            stremW.WriteLine(TextBox110c.Text)
            stremW.WriteLine(TextBox111c.Text)
            stremW.WriteLine(TextBox112c.Text)
            stremW.WriteLine(TextBox113c.Text)
            stremW.WriteLine(TextBox114c.Text)
            stremW.WriteLine(TextBox115c.Text)
            stremW.WriteLine(TextBox116c.Text)
            stremW.WriteLine(TextBox117c.Text)
            stremW.WriteLine(TextBox118c.Text)
            stremW.WriteLine(TextBox119c.Text)
            stremW.WriteLine(TextBox120c.Text)
            stremW.WriteLine(TextBox121c.Text)
            stremW.WriteLine(TextBox122c.Text)
            stremW.WriteLine(TextBox123c.Text)
            stremW.WriteLine(TextBox124c.Text)
            stremW.WriteLine(TextBox125c.Text)
            stremW.WriteLine(TextBox126c.Text)
            stremW.WriteLine(TextBox127c.Text)
            stremW.WriteLine(TextBox128c.Text)
            stremW.WriteLine(TextBox129c.Text)
            stremW.WriteLine(TextBox130c.Text)
            stremW.WriteLine(TextBox131c.Text)
            stremW.WriteLine(TextBox132c.Text)
            stremW.WriteLine(TextBox133c.Text)
            stremW.WriteLine(TextBox134c.Text)
            stremW.WriteLine(TextBox135c.Text)
            stremW.WriteLine(TextBox136c.Text)
            stremW.WriteLine(TextBox137c.Text)
            ' TextBox138c lands at 26 + 138 = 164.
            stremW.WriteLine(TextBox138c.Text)
            stremW.WriteLine(TextBox139c.Text)
            stremW.WriteLine(TextBox140c.Text)
            stremW.WriteLine(TextBox141c.Text)
            stremW.WriteLine(TextBox142c.Text)
            stremW.WriteLine(TextBox143c.Text)
            stremW.WriteLine(TextBox144c.Text)
            stremW.WriteLine(TextBox145c.Text)
            stremW.WriteLine(TextBox146c.Text)
            stremW.WriteLine(TextBox147c.Text)
            ' TextBox148c lands at 26 + 148 = 174.
            stremW.WriteLine(TextBox148c.Text)
            stremW.WriteLine(TextBox149c.Text)
            stremW.WriteLine(TextBox150c.Text)
            stremW.WriteLine(TextBox151c.Text)
            stremW.WriteLine(TextBox152c.Text)
            stremW.WriteLine(TextBox153c.Text)
            stremW.WriteLine(TextBox154c.Text)
            stremW.WriteLine(TextBox155c.Text)
            stremW.WriteLine(TextBox156c.Text)
            stremW.WriteLine(TextBox157c.Text)
            stremW.WriteLine(TextBox158c.Text)
            stremW.WriteLine(TextBox159c.Text)
            stremW.WriteLine(TextBox160c.Text)
            stremW.WriteLine(TextBox161c.Text)
            stremW.WriteLine(TextBox162c.Text)
            stremW.WriteLine(TextBox163c.Text)
            stremW.WriteLine(TextBox164c.Text)
            stremW.WriteLine(TextBox165c.Text)
            stremW.WriteLine(TextBox166c.Text)
            stremW.WriteLine(TextBox167c.Text)
            ' TextBox168c lands at 26 + 168 = 194.
            stremW.WriteLine(TextBox168c.Text)
            stremW.WriteLine(TextBox169c.Text)
            stremW.WriteLine(TextBox170c.Text)
            stremW.WriteLine(TextBox171c.Text)
            stremW.WriteLine(TextBox172c.Text)
            stremW.WriteLine(TextBox173c.Text)
            stremW.WriteLine(TextBox174c.Text)
            stremW.WriteLine(TextBox175c.Text)
            stremW.WriteLine(TextBox176c.Text)
            stremW.WriteLine(TextBox177c.Text)
            stremW.WriteLine(TextBox178c.Text)
            stremW.WriteLine(TextBox179c.Text)
            ' TextBox180c is position 206 and ends the "c" block, so the block holds 180 lines,
            ' the same count the load handler reads back.
            stremW.WriteLine(TextBox180c.Text)


            ' TextBox25 to TextBox35 come after the "c" block even though their names follow
            ' TextBox24, taking positions 207 to 217; the load handler reads them in that same
            ' late place.
            stremW.WriteLine(TextBox25.Text)
            stremW.WriteLine(TextBox26.Text)
            stremW.WriteLine(TextBox27.Text)
            stremW.WriteLine(TextBox28.Text)
            stremW.WriteLine(TextBox29.Text)
            ' TextBox30 is the sixth of this run, so its position is 206 + 6 = 212.
            stremW.WriteLine(TextBox30.Text)
            stremW.WriteLine(TextBox31.Text)
            stremW.WriteLine(TextBox32.Text)
            stremW.WriteLine(TextBox33.Text)
            stremW.WriteLine(TextBox34.Text)
            ' TextBox35 is the 217th and last line of the record.
            stremW.WriteLine(TextBox35.Text)

            ' Close releases the file so it can be opened again, by this form's load or by another
            ' program.
            stremW.Flush()
            stremW.Close()

        Catch ex As Exception
            ' Errors from creating or writing the file are shown here, and the form's fields are
            ' left unchanged.
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Loads a file written by the save handler, filling fields strictly by line position. A line
    ''' added to or dropped from the save order shifts every field after it.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Built per click like the save dialog, but with no InitialDirectory set, so the starting
        ' folder is left to the dialog.
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "Text[*.Txt*]|*.Txt|All Files[*.*|"
        ' The dialog will not accept a name that does not exist.
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.Title = "OpenFile"
        ' Cancelling returns before any field is touched, so the form keeps its current values.
        If OpenFileDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' Opening the file and all 217 reads share this one Try, so an error stops the load at the
        ' read that failed.
        Try
            ' The file name is used as chosen, with no ".txt" added, so load picks the saved file
            ' by its full name.
            StreamReader = File.OpenText(OpenFileDialog1.FileName)
            ' Lines are read in exactly the save order: TextBox1 to 24, then the ComboBoxes, then
            ' the "c" boxes, then TextBox25 to 35.
            TextBox1.Text = StreamReader.ReadLine
            ' Each ReadLine consumes the next line, so which field gets which value depends only
            ' on how many reads come before it.
            TextBox2.Text = StreamReader.ReadLine
            ' Assigning Text raises TextChanged on each box whose value actually changes, so any
            ' handler on those events runs while later fields still hold their old values.
            TextBox3.Text = StreamReader.ReadLine
            ' An empty line reads back as an empty string, restoring a field that was blank when
            ' saved.
            TextBox4.Text = StreamReader.ReadLine
            TextBox5.Text = StreamReader.ReadLine
            TextBox6.Text = StreamReader.ReadLine
            TextBox7.Text = StreamReader.ReadLine
            TextBox8.Text = StreamReader.ReadLine
            TextBox9.Text = StreamReader.ReadLine
            TextBox10.Text = StreamReader.ReadLine
            TextBox11.Text = StreamReader.ReadLine
            TextBox12.Text = StreamReader.ReadLine
            TextBox13.Text = StreamReader.ReadLine
            TextBox14.Text = StreamReader.ReadLine
            TextBox15.Text = StreamReader.ReadLine
            TextBox16.Text = StreamReader.ReadLine
            TextBox17.Text = StreamReader.ReadLine
            TextBox18.Text = StreamReader.ReadLine
            TextBox19.Text = StreamReader.ReadLine
            TextBox20.Text = StreamReader.ReadLine
            TextBox21.Text = StreamReader.ReadLine
            TextBox22.Text = StreamReader.ReadLine
            TextBox23.Text = StreamReader.ReadLine
            ' TextBox24 reads position 24, the last of the first block, mirroring the save
            ' handler's order.
            TextBox24.Text = StreamReader.ReadLine
            ' ComboBox1 and ComboBox2 take positions 25 and 26 and get back the Text strings that
            ' were saved from them.
            ComboBox1.Text = StreamReader.ReadLine
            ' After ComboBox2 at position 26, every read up to position 206 belongs to the "c"
            ' block.
            ComboBox2.Text = StreamReader.ReadLine


            ' At end of file ReadLine returns Nothing, and setting a TextBox's Text to Nothing
            ' leaves it empty; so a file of only 26 lines fills TextBox1 to 24 and both
            ' ComboBoxes, then every "c" box and TextBox25 to 35 is set empty without an error.
            TextBox1c.Text = StreamReader.ReadLine
            TextBox2c.Text = StreamReader.ReadLine
            TextBox3c.Text = StreamReader.ReadLine
            TextBox4c.Text = StreamReader.ReadLine
            TextBox5c.Text = StreamReader.ReadLine
            TextBox6c.Text = StreamReader.ReadLine
            TextBox7c.Text = StreamReader.ReadLine
            TextBox8c.Text = StreamReader.ReadLine
            TextBox9c.Text = StreamReader.ReadLine
            TextBox10c.Text = StreamReader.ReadLine
            TextBox11c.Text = StreamReader.ReadLine
            TextBox12c.Text = StreamReader.ReadLine
            ' TextBox13c reads position 39, the 26 + 13 it was written to.
            TextBox13c.Text = StreamReader.ReadLine
            TextBox14c.Text = StreamReader.ReadLine
            TextBox15c.Text = StreamReader.ReadLine
            TextBox16c.Text = StreamReader.ReadLine
            TextBox17c.Text = StreamReader.ReadLine
            TextBox18c.Text = StreamReader.ReadLine
            TextBox19c.Text = StreamReader.ReadLine
            TextBox20c.Text = StreamReader.ReadLine
            TextBox21c.Text = StreamReader.ReadLine
            TextBox22c.Text = StreamReader.ReadLine
            TextBox23c.Text = StreamReader.ReadLine
            TextBox24c.Text = StreamReader.ReadLine
            TextBox25c.Text = StreamReader.ReadLine
            TextBox26c.Text = StreamReader.ReadLine
            TextBox27c.Text = StreamReader.ReadLine
            TextBox28c.Text = StreamReader.ReadLine
            TextBox29c.Text = StreamReader.ReadLine
            TextBox30c.Text = StreamReader.ReadLine
            TextBox31c.Text = StreamReader.ReadLine
            TextBox32c.Text = StreamReader.ReadLine
            TextBox33c.Text = StreamReader.ReadLine
            TextBox34c.Text = StreamReader.ReadLine
            TextBox35c.Text = StreamReader.ReadLine
            TextBox36c.Text = StreamReader.ReadLine
            TextBox37c.Text = StreamReader.ReadLine
            TextBox38c.Text = StreamReader.ReadLine
            TextBox39c.Text = StreamReader.ReadLine
            TextBox40c.Text = StreamReader.ReadLine
            TextBox41c.Text = StreamReader.ReadLine
            TextBox42c.Text = StreamReader.ReadLine
            TextBox43c.Text = StreamReader.ReadLine
            TextBox44c.Text = StreamReader.ReadLine
            TextBox45c.Text = StreamReader.ReadLine
            TextBox46c.Text = StreamReader.ReadLine
            TextBox47c.Text = StreamReader.ReadLine
            TextBox48c.Text = StreamReader.ReadLine
            TextBox49c.Text = StreamReader.ReadLine
            TextBox50c.Text = StreamReader.ReadLine
            TextBox51c.Text = StreamReader.ReadLine
            TextBox52c.Text = StreamReader.ReadLine
            TextBox53c.Text = StreamReader.ReadLine
            TextBox54c.Text = StreamReader.ReadLine
            TextBox55c.Text = StreamReader.ReadLine
            TextBox56c.Text = StreamReader.ReadLine
            ' TextBox57c reads position 26 + 57 = 83.
            TextBox57c.Text = StreamReader.ReadLine
            TextBox58c.Text = StreamReader.ReadLine
            TextBox59c.Text = StreamReader.ReadLine
            TextBox60c.Text = StreamReader.ReadLine
            TextBox61c.Text = StreamReader.ReadLine
            TextBox62c.Text = StreamReader.ReadLine
            TextBox63c.Text = StreamReader.ReadLine
            TextBox64c.Text = StreamReader.ReadLine
            TextBox65c.Text = StreamReader.ReadLine
            TextBox66c.Text = StreamReader.ReadLine
            TextBox67c.Text = StreamReader.ReadLine
            TextBox68c.Text = StreamReader.ReadLine
            TextBox69c.Text = StreamReader.ReadLine
            TextBox70c.Text = StreamReader.ReadLine
            TextBox71c.Text = StreamReader.ReadLine
            TextBox72c.Text = StreamReader.ReadLine
            TextBox73c.Text = StreamReader.ReadLine
            TextBox74c.Text = StreamReader.ReadLine
            TextBox75c.Text = StreamReader.ReadLine
            TextBox76c.Text = StreamReader.ReadLine
            TextBox77c.Text = StreamReader.ReadLine
            TextBox78c.Text = StreamReader.ReadLine
            TextBox79c.Text = StreamReader.ReadLine
            TextBox80c.Text = StreamReader.ReadLine
            TextBox81c.Text = StreamReader.ReadLine
            TextBox82c.Text = StreamReader.ReadLine
            TextBox83c.Text = StreamReader.ReadLine
            TextBox84c.Text = StreamReader.ReadLine
            TextBox85c.Text = StreamReader.ReadLine
            TextBox86c.Text = StreamReader.ReadLine
            ' TextBox87c reads position 26 + 87 = 113.
            TextBox87c.Text = StreamReader.ReadLine
            TextBox88c.Text = StreamReader.ReadLine
            TextBox89c.Text = StreamReader.ReadLine
            TextBox90c.Text = StreamReader.ReadLine
            TextBox91c.Text = StreamReader.ReadLine
            TextBox92c.Text = StreamReader.ReadLine
            TextBox93c.Text = StreamReader.ReadLine
            TextBox94c.Text = StreamReader.ReadLine
            TextBox95c.Text = StreamReader.ReadLine
            TextBox96c.Text = StreamReader.ReadLine
            TextBox97c.Text = StreamReader.ReadLine
            TextBox98c.Text = StreamReader.ReadLine
            TextBox99c.Text = StreamReader.ReadLine
            ' TextBox100c reads position 126, the same 26 + 100 the save handler wrote it to.
            TextBox100c.Text = StreamReader.ReadLine
            TextBox101c.Text = StreamReader.ReadLine
            TextBox102c.Text = StreamReader.ReadLine
            TextBox103c.Text = StreamReader.ReadLine
            TextBox104c.Text = StreamReader.ReadLine
            TextBox105c.Text = StreamReader.ReadLine
            TextBox106c.Text = StreamReader.ReadLine
            TextBox107c.Text = StreamReader.ReadLine
            TextBox108c.Text = StreamReader.ReadLine
            TextBox109c.Text = StreamReader.ReadLine
            TextBox110c.Text = StreamReader.ReadLine
            TextBox111c.Text = StreamReader.ReadLine
            TextBox112c.Text = StreamReader.ReadLine
            TextBox113c.Text = StreamReader.ReadLine
            TextBox114c.Text = StreamReader.ReadLine
            TextBox115c.Text = StreamReader.ReadLine
            TextBox116c.Text = StreamReader.ReadLine
            ' TextBox117c reads position 26 + 117 = 143.
            TextBox117c.Text = StreamReader.ReadLine
            TextBox118c.Text = StreamReader.ReadLine
            TextBox119c.Text = StreamReader.ReadLine
            TextBox120c.Text = StreamReader.ReadLine
            TextBox121c.Text = StreamReader.ReadLine
            TextBox122c.Text = StreamReader.ReadLine
            TextBox123c.Text = StreamReader.ReadLine
            TextBox124c.Text = StreamReader.ReadLine
            TextBox125c.Text = StreamReader.ReadLine
            TextBox126c.Text = StreamReader.ReadLine
            TextBox127c.Text = StreamReader.ReadLine
            TextBox128c.Text = StreamReader.ReadLine
            TextBox129c.Text = StreamReader.ReadLine
            TextBox130c.Text = StreamReader.ReadLine
            TextBox131c.Text = StreamReader.ReadLine
            TextBox132c.Text = StreamReader.ReadLine
            TextBox133c.Text = StreamReader.ReadLine
            TextBox134c.Text = StreamReader.ReadLine
            TextBox135c.Text = StreamReader.ReadLine
            TextBox136c.Text = StreamReader.ReadLine
            ' TextBox137c reads position 26 + 137 = 163.
            TextBox137c.Text = StreamReader.ReadLine
            TextBox138c.Text = StreamReader.ReadLine
            TextBox139c.Text = StreamReader.ReadLine
            TextBox140c.Text = StreamReader.ReadLine
            TextBox141c.Text = StreamReader.ReadLine
            TextBox142c.Text = StreamReader.ReadLine
            TextBox143c.Text = StreamReader.ReadLine
            TextBox144c.Text = StreamReader.ReadLine
            TextBox145c.Text = StreamReader.ReadLine
            TextBox146c.Text = StreamReader.ReadLine
            TextBox147c.Text = StreamReader.ReadLine
            TextBox148c.Text = StreamReader.ReadLine
            TextBox149c.Text = StreamReader.ReadLine
            TextBox150c.Text = StreamReader.ReadLine
            TextBox151c.Text = StreamReader.ReadLine
            TextBox152c.Text = StreamReader.ReadLine
            TextBox153c.Text = StreamReader.ReadLine
            TextBox154c.Text = StreamReader.ReadLine
            TextBox155c.Text = StreamReader.ReadLine
            TextBox156c.Text = StreamReader.ReadLine
            TextBox157c.Text = StreamReader.ReadLine
            TextBox158c.Text = StreamReader.ReadLine
            TextBox159c.Text = StreamReader.ReadLine
            TextBox160c.Text = StreamReader.ReadLine
            TextBox161c.Text = StreamReader.ReadLine
            TextBox162c.Text = StreamReader.ReadLine
            TextBox163c.Text = StreamReader.ReadLine
            TextBox164c.Text = StreamReader.ReadLine
            TextBox165c.Text = StreamReader.ReadLine
            TextBox166c.Text = StreamReader.ReadLine
            ' TextBox167c reads position 26 + 167 = 193.
            TextBox167c.Text = StreamReader.ReadLine
            TextBox168c.Text = StreamReader.ReadLine
            TextBox169c.Text = StreamReader.ReadLine
            TextBox170c.Text = StreamReader.ReadLine
            TextBox171c.Text = StreamReader.ReadLine
            TextBox172c.Text = StreamReader.ReadLine
            TextBox173c.Text = StreamReader.ReadLine
            TextBox174c.Text = StreamReader.ReadLine
            TextBox175c.Text = StreamReader.ReadLine
            TextBox176c.Text = StreamReader.ReadLine
            TextBox177c.Text = StreamReader.ReadLine
            TextBox178c.Text = StreamReader.ReadLine
            TextBox179c.Text = StreamReader.ReadLine
            ' TextBox180c reads position 206, closing the 180 "c" reads that match the 180 "c"
            ' writes in the save handler.
            TextBox180c.Text = StreamReader.ReadLine


            ' TextBox25 onward read positions 207 to 217, the trailing block of the save format.
            TextBox25.Text = StreamReader.ReadLine
            TextBox26.Text = StreamReader.ReadLine
            TextBox27.Text = StreamReader.ReadLine
            TextBox28.Text = StreamReader.ReadLine
            TextBox29.Text = StreamReader.ReadLine
            ' TextBox30 reads position 212, 206 plus its place as sixth in this run.
            TextBox30.Text = StreamReader.ReadLine
            TextBox31.Text = StreamReader.ReadLine
            TextBox32.Text = StreamReader.ReadLine
            TextBox33.Text = StreamReader.ReadLine
            TextBox34.Text = StreamReader.ReadLine
            ' This is the 217th read; any lines the file holds beyond it are never read and have
            ' no effect.
            TextBox35.Text = StreamReader.ReadLine
            ' Reached only if every read above succeeded; an exception partway leaves the fields
            ' read so far filled in.
            StreamReader.Close()
        Catch ex As Exception
            ' Open and read errors are shown here; a missing file is normally turned away earlier
            ' by CheckFileExists.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Empties each TextBox placed directly in Panel1. TextBoxes inside other containers,
    ''' ComboBoxes and controls outside Panel1 keep their values.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Panel1.Controls holds only direct children, so this loop does not reach nested controls.
        For Each ctl In Panel1.Controls ' Loop trough items in Controls collection.
            ' TypeOf matches TextBox and any class derived from it, while a RichTextBox is not
            ' matched because it derives from TextBoxBase rather than TextBox; clearing raises
            ' TextChanged on each box that was not already empty.
            If TypeOf ctl Is TextBox Then
                ' ctl is untyped here, so Text is set through late binding; the TypeOf check keeps
                ' it to TextBoxes.
                ctl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Switches to the WPS form, hiding this one.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' WPS.Show below acts on WPS's default instance, not on the stp object created here.
        Dim stp As New WPS
        ' Shows WPS's default instance, so later clicks bring back the same form with its entries
        ' intact.
        WPS.Show()
        ' Hide keeps this form and its field contents alive, so coming back to it shows the same
        ' data; Close would dispose it.
        Me.Hide()

    End Sub


End Class
