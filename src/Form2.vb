' Gives a plain-text editor for the job file whose path is the saved folder and file name in
' My.Settings, and hides Form1 while the editor is open. Loading fills RichTextBoxEdit line by
' line. Edits and code inserts set DatotekaSpremembe and enable the save button; saving and
' loading clear both. The insert button builds one code line from the selected ComBoxKoda index
' and puts it in front of the caret's line. On closing, Form1's viewer is refilled from
' Form1.OpenFileDialog1.FileName and Form1 is shown again, which undoes the Hide in Form2_Load.
Imports System.IO

Public Class Form2

    ''' <summary>
    ''' True while the editor holds changes not yet written to the job file. The text-change handler
    ''' and every insert branch set it; the end of loading and the save handler clear it.
    ''' </summary>
    Public DatotekaSpremembe As Boolean = False

    ''' <summary>
    ''' Reads the current job from disk each time the editor opens; edits stay while it is open.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Form1.Hide()
        RichTextBoxEdit.Clear()
        Dim streamline As Integer = 0
        ' Built the same way as the path in BtnShraniF2_Click, so saving overwrites exactly the
        ' file read here.
        Dim sReader As New StreamReader(My.Settings.ZadnjaMapa & "\" & My.Settings.Datoteka)

        Do While sReader.EndOfStream = False
            Dim tempLine As String
            tempLine = sReader.ReadLine()
            ' Every line gets vbCrLf, so a file whose last line has no line break gains one on the
            ' next save; streamline counts the lines, e.g. a three-line file shows "Prebrano: 3".
            RichTextBoxEdit.AppendText(tempLine + vbCrLf)
            streamline = streamline + 1
        Loop
        ToolStripStatusLabel1.Text = "Prebrano: " & streamline.ToString & " | Datoteka: " & My.Settings.ZadnjaMapa & "\" & My.Settings.Datoteka
        ' Reset after the loop because Clear and AppendText above raise TextChanged, which would
        ' otherwise mark the freshly read file as changed and enable save.
        DatotekaSpremembe = False
        BtnShraniF2.Enabled = False
        ' When this changes the index, ComBoxKoda_SelectedIndexChanged runs and leaves insert
        ' disabled with all parameter fields hidden.
        ComBoxKoda.SelectedIndex = 0
        sReader.Close()
        sReader.Dispose()

    End Sub

    ''' <summary>
    ''' DatotekaSpremembe is not checked here, so Form1 gets whatever is on disk at that path, saved
    ''' edits or not.
    ''' </summary>
    Private Sub Form2_Close(sender As Object, e As EventArgs) Handles Me.Closing
        Form1.RichTextBox1.Clear()
        ' Reset before counting so the progress bar maximum below equals this file's line count,
        ' e.g. 120 lines give Maximum 120.
        Form1.streamLines = 0
        Dim sReader As New StreamReader(Form1.OpenFileDialog1.FileName)

        Do While sReader.EndOfStream = False
            Dim tempLine As String
            tempLine = sReader.ReadLine()
            Form1.RichTextBox1.AppendText(tempLine + vbCrLf)
            Form1.streamLines = Form1.streamLines + 1
        Loop
        Form1.ToolStripProgressBar1.Maximum = Form1.streamLines
        sReader.Close()
        sReader.Dispose()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Runs for programmatic changes too (loading, inserts, Undo), not just typing, so any of them
    ''' marks the file as changed.
    ''' </summary>
    Private Sub RichTextBoxEdit_TextChanged(sender As Object, e As EventArgs) Handles RichTextBoxEdit.TextChanged
        ToolStripStatusLabel1.Text = "Spremenjeni podatki... datoteka je bila urejana."
        BtnShraniF2.Enabled = True
        DatotekaSpremembe = True
    End Sub

    Private Sub BtnShraniF2_Click(sender As Object, e As EventArgs) Handles BtnShraniF2.Click, ShraniToolStripMenuItem.Click
        ' PlainText writes the text without RTF markup, keeping the file in the line format
        ' Form2_Load reads.
        RichTextBoxEdit.SaveFile(My.Settings.ZadnjaMapa & "\" & My.Settings.Datoteka, RichTextBoxStreamType.PlainText)
        ToolStripStatusLabel1.Text = "Shranjeno: " & My.Settings.ZadnjaMapa & "\" & My.Settings.Datoteka
        BtnShraniF2.Enabled = False
        DatotekaSpremembe = False
    End Sub

    ''' <summary>
    ''' Each line starts "*410000+", then the settings code left-padded with zeros to 16 characters,
    ''' then a space; e.g. code "12" gives "*410000+0000000000000012 ". PadLeft never shortens, so
    ''' longer codes are kept whole. Indices 9 to 11 append two more words, " 71....+" and "
    ''' 72....+", each with a 16-character value.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click

        Dim SelectText As String = ""
        ' At index 0 SelectText stays empty and only a line break would be inserted below;
        ' ComBoxKoda_SelectedIndexChanged disables this button at that index.
        If (ComBoxKoda.SelectedIndex > 0) Then
            If ComBoxKoda.SelectedIndex = 1 Then
                SelectText = "*410000+" & My.Settings.KodaQuickSet.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 2 Then
                SelectText = "*410000+" & My.Settings.KodaSetAzi.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 3 Then
                SelectText = "*410000+" & My.Settings.KodaResection.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 4 Then
                SelectText = "*410000+" & My.Settings.KodaFreeStation.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 5 Then
                SelectText = "*410000+" & My.Settings.KodaOriHtTrans.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 6 Then
                SelectText = "*410000+" & My.Settings.KodaMeasOri.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 7 Then
                SelectText = "*410000+" & My.Settings.KodaMeas.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 8 Then
                SelectText = "*410000+" & My.Settings.KodaUserImport.PadLeft(16, "0") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True

            ElseIf ComBoxKoda.SelectedIndex = 9 Then
                ' Already padded to 16, so the second PadLeft where it is used changes nothing.
                Dim nameValueS As String = ToolStripTextBox1.Text.PadLeft(16, "0")
                ' Metres are scaled by 1000 and then rounded to a whole number by Format. For
                ' example, "1,555" becomes 1555, written as "0000000000001555". Val reads the value
                ' with the point whatever the culture, and text that is no number as 0.
                Dim heightValue As Double = Val(ToolStripTextBox2.Text.Replace(",", ".")) * 1000
                SelectText = "*410000+" & My.Settings.KodaStojisce.PadLeft(16, "0") & " 71....+" & nameValueS.PadLeft(16, "0") & " 72....+" & Format(heightValue, "0000000000000000") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True
            ElseIf ComBoxKoda.SelectedIndex = 10 Then
                ' Unlike height and Hz these are not scaled, and Format rounds them to whole
                ' numbers, e.g. "21,4" becomes "0000000000000021".
                Dim tempValue As Double = Val(ToolStripTextBox3.Text.Replace(",", "."))
                Dim pressValueS As Double = Val(ToolStripTextBox4.Text.Replace(",", "."))
                SelectText = "*410000+" & My.Settings.KodaStojisceInfo.PadLeft(16, "0") & " 71....+" & Format(tempValue, "0000000000000000") & " 72....+" & Format(pressValueS, "0000000000000000") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True
            ElseIf ComBoxKoda.SelectedIndex = 11 Then
                Dim nameValueS As String = ToolStripTextBox1.Text.PadLeft(16, "0")
                ' Scaled by 100000 before rounding, e.g. "123,4567" becomes 12345670, written as
                ' "0000000012345670".
                Dim hzValueS As Double = Val(ToolStripTextBox5.Text.Replace(",", ".")) * 100000
                SelectText = "*410000+" & My.Settings.KodaStojisceOri.PadLeft(16, "0") & " 71....+" & nameValueS.PadLeft(16, "0") & " 72....+" & Format(hzValueS, "0000000000000000") & " "
                BtnShraniF2.Enabled = True
                DatotekaSpremembe = True
            End If

        End If
        RichTextBoxEdit.Focus()
        ' Moves the caret to the first character of its line, so the code line goes in front of
        ' that line, pushing it down.
        RichTextBoxEdit.SelectionStart = RichTextBoxEdit.GetFirstCharIndexOfCurrentLine()
        SendKeys.Send("+{HOME}")
        ' The trailing vbCrLf keeps the inserted code on its own line; assigning SelectedText also
        ' raises TextChanged.
        RichTextBoxEdit.SelectedText = SelectText & vbCrLf

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Undo changes the text and so raises TextChanged, leaving the file marked as changed even
        ' when it returns to the saved text.
        RichTextBoxEdit.Undo()
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click, ZapriToolStripMenuItem.Click
        ' Closing raises Form2_Close, which reloads Form1's viewer and shows Form1.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Index 9 shows name and height, 10 temperature and pressure, 11 name and Hz. Other codes hide
    ''' every field, and index 0 also disables insert.
    ''' </summary>
    Private Sub ComBoxKoda_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComBoxKoda.SelectedIndexChanged
        ' Hidden text boxes keep their text, so values typed for an earlier code are used again
        ' when that code is chosen next.
        If ComBoxKoda.SelectedIndex > 0 Then
            If ComBoxKoda.SelectedIndex = 9 Then
                ToolStripButton2.Enabled = True
                ToolStripLabel2.Visible = True
                ToolStripTextBox1.Visible = True
                ToolStripLabel3.Visible = True
                ToolStripTextBox2.Visible = True
                ToolStripLabel4.Visible = False
                ToolStripTextBox3.Visible = False
                ToolStripLabel5.Visible = False
                ToolStripTextBox4.Visible = False
                ToolStripLabel6.Visible = False
                ToolStripTextBox5.Visible = False

            ElseIf ComBoxKoda.SelectedIndex = 10 Then
                ToolStripButton2.Enabled = True
                ToolStripLabel2.Visible = False
                ToolStripTextBox1.Visible = False
                ToolStripLabel3.Visible = False
                ToolStripTextBox2.Visible = False
                ToolStripLabel4.Visible = True
                ToolStripTextBox3.Visible = True
                ToolStripLabel5.Visible = True
                ToolStripTextBox4.Visible = True
                ToolStripLabel6.Visible = False
                ToolStripTextBox5.Visible = False
            ElseIf ComBoxKoda.SelectedIndex = 11 Then
                ToolStripButton2.Enabled = True
                ToolStripLabel2.Visible = True
                ToolStripTextBox1.Visible = True
                ToolStripLabel3.Visible = False
                ToolStripTextBox2.Visible = False
                ToolStripLabel4.Visible = False
                ToolStripTextBox3.Visible = False
                ToolStripLabel5.Visible = False
                ToolStripTextBox4.Visible = False
                ToolStripLabel6.Visible = True
                ToolStripTextBox5.Visible = True

            Else
                ToolStripButton2.Enabled = True
                ToolStripLabel2.Visible = False
                ToolStripLabel3.Visible = False
                ToolStripLabel4.Visible = False
                ToolStripLabel5.Visible = False
                ToolStripLabel6.Visible = False
                ToolStripTextBox1.Visible = False
                ToolStripTextBox2.Visible = False
                ToolStripTextBox3.Visible = False
                ToolStripTextBox4.Visible = False
                ToolStripTextBox5.Visible = False

            End If
        Else
            ToolStripButton2.Enabled = False
            ToolStripLabel2.Visible = False
            ToolStripLabel3.Visible = False
            ToolStripLabel4.Visible = False
            ToolStripLabel5.Visible = False
            ToolStripLabel6.Visible = False
            ToolStripTextBox1.Visible = False
            ToolStripTextBox2.Visible = False
            ToolStripTextBox3.Visible = False
            ToolStripTextBox4.Visible = False
            ToolStripTextBox5.Visible = False
        End If
    End Sub

    Private Sub IzračunMeritveStMerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzračunMeritveStMerToolStripMenuItem.Click
        ' Shown modelessly, so the editor stays usable while the calculation window is open.
        FormIzracunMeasure.Show()
    End Sub

    Private Sub IzračunOrientacijeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzračunOrientacijeToolStripMenuItem.Click
        ' Also modeless, like the measurement calculation above.
        DialogIzracunHzCor.Show()
    End Sub

    Private Sub ShraniKotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShraniKotToolStripMenuItem.Click
        If SaveFileDialog2.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Writes a copy to the chosen path only: the settings path, DatotekaSpremembe and the
            ' save button are left as they were, so the job file still counts as unsaved.
            RichTextBoxEdit.SaveFile(SaveFileDialog2.FileName, RichTextBoxStreamType.PlainText)
            ToolStripStatusLabel1.Text = "Shranjeno: " & SaveFileDialog2.FileName
        End If
    End Sub
End Class
