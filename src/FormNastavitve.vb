' Shows the saved settings in an editing form and writes them back when the form closes. Load
' copies each My.Settings value into a radio button or text box, and Closing copies the controls
' back, saves, writes a plain-text key list and updates Form1. Menu items export that key list to
' a chosen file, import it back and reset the codes to fixed defaults. The import and reset
' handlers change both My.Settings and the text boxes, because Closing later overwrites the
' settings with whatever the boxes hold.
Imports System.IO
Public Class FormNastavitve
    Private Sub FormNastavitve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the values 0 and 1 select a button; any other stored value leaves both unchecked.
        If My.Settings.Stolpci = 0 Then
            RadioButton1.Checked = True


        ElseIf My.Settings.Stolpci = 1 Then
            RadioButton2.Checked = True
        End If
        ' Only the exact strings "Pika" and "Vejica" select a button; any other value leaves both
        ' unchecked.
        If My.Settings.DecimalnoLocilo = "Pika" Then
            RadioButton3.Checked = True
        ElseIf My.Settings.DecimalnoLocilo = "Vejica" Then
            RadioButton4.Checked = True
        End If

        TextBoxStoj.Text = My.Settings.KodaStojisce
        TextBoxStojInfo.Text = My.Settings.KodaStojisceInfo
        TextBoxOriHz.Text = My.Settings.KodaStojisceOri
        TextBoxQuickSet.Text = My.Settings.KodaQuickSet
        TextBoxSetAzi.Text = My.Settings.KodaSetAzi
        TextBoxRes.Text = My.Settings.KodaResection
        TextBoxFree.Text = My.Settings.KodaFreeStation
        TextBoxOriHt.Text = My.Settings.KodaOriHtTrans
        TextBoxMeasOri.Text = My.Settings.KodaMeasOri
        TextBoxMeas.Text = My.Settings.KodaMeas
        TextBoxImport.Text = My.Settings.KodaUserImport
        TextBoxLog.Text = My.Settings.DatLogfile

        ' The label is "name / size", so Arial at 10 shows as "Arial / 10".
        LabelFontInfo.Text = My.Settings.Pisava + " / " + My.Settings.PisavaVelikost.ToString
    End Sub

    ''' <summary>
    ''' Runs for every close, including the two Close() calls below, so the controls are always
    ''' written back to the settings.
    ''' </summary>
    Private Sub FormNastavitve_Closing(sender As Object, e As EventArgs) Handles MyBase.Closing

        ' If neither button of a pair is checked, no branch runs and the stored value stays as it
        ' was.
        If RadioButton1.Checked = True Then
            My.Settings.Stolpci = 0
        End If
        If RadioButton2.Checked = True Then
            My.Settings.Stolpci = 1
        End If
        If RadioButton3.Checked = True Then
            My.Settings.DecimalnoLocilo = "Pika"
        End If
        If RadioButton4.Checked = True Then
            My.Settings.DecimalnoLocilo = "Vejica"
        End If

        ' These take the text boxes as they are, so any earlier change from import, reset or the
        ' log dialog survives only if the matching box shows it.
        My.Settings.KodaStojisce = TextBoxStoj.Text
        My.Settings.KodaStojisceInfo = TextBoxStojInfo.Text
        My.Settings.KodaStojisceOri = TextBoxOriHz.Text
        My.Settings.KodaQuickSet = TextBoxQuickSet.Text
        My.Settings.KodaSetAzi = TextBoxSetAzi.Text
        My.Settings.KodaResection = TextBoxRes.Text
        My.Settings.KodaFreeStation = TextBoxFree.Text
        My.Settings.KodaOriHtTrans = TextBoxOriHt.Text
        My.Settings.KodaMeasOri = TextBoxMeasOri.Text
        My.Settings.KodaMeas = TextBoxMeas.Text
        My.Settings.KodaUserImport = TextBoxImport.Text

        My.Settings.DatLogfile = TextBoxLog.Text

        ' Save comes before ShraniNastDat, so the key file and the stored settings hold the same
        ' values.
        My.Settings.Save()
        ShraniNastDat()

        ' Form1 is pushed the log path and the font only after saving, so the main window gets the
        ' values just stored.
        Form1.DatotekaLogfile = My.Settings.DatLogfile
        Form1.RichTextBox1.Font = New Font(My.Settings.Pisava, My.Settings.PisavaVelikost)

    End Sub
    ''' <summary>
    ''' Builds one "Key = value" line per setting, first the separator and column choice, then the
    ''' eleven codes, in the same order and format the export writes.
    ''' </summary>
    Sub ShraniNastDat()
        Dim tekstnast As String = ""

        tekstnast = tekstnast + "DecimalnoLocilo = " + My.Settings.DecimalnoLocilo + vbNewLine
        tekstnast = tekstnast + "StolpciTab = " + My.Settings.Stolpci.ToString + vbNewLine
        tekstnast = tekstnast + "KodaStojisce = " + My.Settings.KodaStojisce + vbNewLine
        tekstnast = tekstnast + "KodaStojisceInfo = " + My.Settings.KodaStojisceInfo + vbNewLine
        tekstnast = tekstnast + "KodaStojisceOri = " + My.Settings.KodaStojisceOri + vbNewLine
        tekstnast = tekstnast + "KodaQuickSet = " + My.Settings.KodaQuickSet + vbNewLine
        tekstnast = tekstnast + "KodaSetAzi = " + My.Settings.KodaSetAzi + vbNewLine
        tekstnast = tekstnast + "KodaResection = " + My.Settings.KodaResection + vbNewLine
        tekstnast = tekstnast + "KodaFreeStation = " + My.Settings.KodaFreeStation + vbNewLine
        tekstnast = tekstnast + "KodaOriHtTrans = " + My.Settings.KodaOriHtTrans + vbNewLine
        tekstnast = tekstnast + "KodaMeasOri = " + My.Settings.KodaMeasOri + vbNewLine
        tekstnast = tekstnast + "KodaMeas = " + My.Settings.KodaMeas + vbNewLine
        tekstnast = tekstnast + "KodaUserImport = " + My.Settings.KodaUserImport + vbNewLine

        ' A relative name, so the file lands in the process's current directory and replaces any
        ' earlier copy because append is False.
        My.Computer.FileSystem.WriteAllText("tps1100_kode.txt", tekstnast, False)
    End Sub

    Private Sub ButtonOdpriLog_Click(sender As Object, e As EventArgs) Handles ButtonOdpriLog.Click
        ' The chosen path goes to the box as well as the setting, since Closing copies the box
        ' back over the setting.
        If SaveFileDialogLog.ShowDialog() = DialogResult.OK Then
            TextBoxLog.Text = SaveFileDialogLog.FileName
            My.Settings.DatLogfile = SaveFileDialogLog.FileName
        End If
    End Sub

    Private Sub ButtonFont_Click(sender As Object, e As EventArgs) Handles ButtonFont.Click
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            My.Settings.Pisava = FontDialog1.Font.Name
            ' CInt rounds the point size to an integer, using banker's rounding, so 10.5 becomes
            ' 10 and 11.5 becomes 12.
            My.Settings.PisavaVelikost = CInt(FontDialog1.Font.Size)
            LabelFontInfo.Text = My.Settings.Pisava + " / " + My.Settings.PisavaVelikost.ToString
        End If
    End Sub

    ''' <summary>
    ''' Builds the same text as ShraniNastDat. The text is built from My.Settings before the dialog
    ''' opens, so box edits not yet saved by Closing are not in it.
    ''' </summary>
    Private Sub IzvoziKodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzvoziKodeToolStripMenuItem.Click
        Dim tekstnast As String = ""

        tekstnast = tekstnast + "DecimalnoLocilo = " + My.Settings.DecimalnoLocilo + vbNewLine
        tekstnast = tekstnast + "StolpciTab = " + My.Settings.Stolpci.ToString + vbNewLine
        tekstnast = tekstnast + "KodaStojisce = " + My.Settings.KodaStojisce + vbNewLine
        tekstnast = tekstnast + "KodaStojisceInfo = " + My.Settings.KodaStojisceInfo + vbNewLine
        tekstnast = tekstnast + "KodaStojisceOri = " + My.Settings.KodaStojisceOri + vbNewLine
        tekstnast = tekstnast + "KodaQuickSet = " + My.Settings.KodaQuickSet + vbNewLine
        tekstnast = tekstnast + "KodaSetAzi = " + My.Settings.KodaSetAzi + vbNewLine
        tekstnast = tekstnast + "KodaResection = " + My.Settings.KodaResection + vbNewLine
        tekstnast = tekstnast + "KodaFreeStation = " + My.Settings.KodaFreeStation + vbNewLine
        tekstnast = tekstnast + "KodaOriHtTrans = " + My.Settings.KodaOriHtTrans + vbNewLine
        tekstnast = tekstnast + "KodaMeasOri = " + My.Settings.KodaMeasOri + vbNewLine
        tekstnast = tekstnast + "KodaMeas = " + My.Settings.KodaMeas + vbNewLine
        tekstnast = tekstnast + "KodaUserImport = " + My.Settings.KodaUserImport + vbNewLine
        ' Nothing is written if the dialog is cancelled.
        If SaveFileDialogNast.ShowDialog() = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialogNast.FileName, tekstnast, False)
        End If
    End Sub

    Private Sub UvoziKodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UvoziKodeToolStripMenuItem.Click
        Dim vrsta As String


        If OpenFileDialogNast.ShowDialog() = DialogResult.OK Then
            ' Reads the file one line at a time. Each line is expected in the "Key = value" form
            ' that the export writes.
            Dim tokenizer As StreamReader = New StreamReader(OpenFileDialogNast.FileName)


            While Not tokenizer.EndOfStream
                vrsta = tokenizer.ReadLine()

                ' Only the parts before the first and second "=" are used, and any text after a
                ' second "=" is dropped.
                Dim tmp() As String = vrsta.Split("="c)
                ' Lines without an "=", such as blank lines, are skipped.
                If tmp.Length < 2 Then Continue While

                ' All spaces are removed, not only the outer ones, so "KodaMeas = 9 0" gives the
                ' key "KodaMeas" and the value "90".
                Dim s1 As String = Replace(tmp(0), " ", "")
                Dim s2 As String = Replace(tmp(1), " ", "")

                ' Each known key updates both the setting and its box. A repeated key ends with
                ' its last value. DecimalnoLocilo, StolpciTab and unknown keys match no branch and
                ' are ignored.
                If s1 = "KodaStojisce" Then
                    My.Settings.KodaStojisce = s2
                    TextBoxStoj.Text = s2
                End If

                If s1 = "KodaStojisceInfo" Then
                    My.Settings.KodaStojisceInfo = s2
                    TextBoxStojInfo.Text = s2
                End If

                If s1 = "KodaStojisceOri" Then
                    My.Settings.KodaStojisceOri = s2
                    TextBoxOriHz.Text = s2
                End If

                If s1 = "KodaQuickSet" Then
                    My.Settings.KodaQuickSet = s2
                    TextBoxQuickSet.Text = s2
                End If

                If s1 = "KodaSetAzi" Then
                    My.Settings.KodaSetAzi = s2
                    TextBoxSetAzi.Text = s2
                End If

                If s1 = "KodaResection" Then
                    My.Settings.KodaResection = s2
                    TextBoxRes.Text = s2
                End If

                If s1 = "KodaFreeStation" Then
                    My.Settings.KodaFreeStation = s2
                    TextBoxFree.Text = s2
                End If

                If s1 = "KodaOriHtTrans" Then
                    My.Settings.KodaOriHtTrans = s2
                    TextBoxOriHt.Text = s2
                End If

                If s1 = "KodaMeasOri" Then
                    My.Settings.KodaMeasOri = s2
                    TextBoxMeasOri.Text = s2
                End If

                If s1 = "KodaMeas" Then
                    My.Settings.KodaMeas = s2
                    TextBoxMeas.Text = s2
                End If
                If s1 = "KodaUserImport" Then
                    My.Settings.KodaUserImport = s2
                    TextBoxImport.Text = s2
                End If

            End While

            ' The reader is closed only after the loop, so an exception while reading leaves it
            ' open.
            tokenizer.Close()
            tokenizer.Dispose()

            ' Saves the imported codes at once. Closing will still write the boxes back, and they
            ' were set to the same values.
            My.Settings.Save()
        End If

    End Sub

    ''' <summary>
    ''' Closing does the saving, so this button and the menu item only need to close the form.
    ''' </summary>
    Private Sub ButtonShraniZapri_Click(sender As Object, e As EventArgs) Handles ButtonShraniZapri.Click
        Close()
    End Sub

    Private Sub ZapriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZapriToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub PonastaviKodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PonastaviKodeToolStripMenuItem.Click
        ' The defaults are saved at once, before the boxes are refreshed.
        My.Settings.KodaStojisce = "1"
        My.Settings.KodaStojisceInfo = "2"
        My.Settings.KodaStojisceOri = "3"
        My.Settings.KodaQuickSet = "10"
        My.Settings.KodaSetAzi = "20"
        My.Settings.KodaResection = "30"
        My.Settings.KodaFreeStation = "40"
        My.Settings.KodaOriHtTrans = "50"
        My.Settings.KodaMeasOri = "80"
        My.Settings.KodaMeas = "90"
        My.Settings.KodaUserImport = "99"
        My.Settings.Save()

        ' The boxes must show the defaults too, or Closing would copy the old box text back over
        ' the reset values.
        TextBoxStoj.Text = My.Settings.KodaStojisce
        TextBoxStojInfo.Text = My.Settings.KodaStojisceInfo
        TextBoxOriHz.Text = My.Settings.KodaStojisceOri
        TextBoxQuickSet.Text = My.Settings.KodaQuickSet
        TextBoxSetAzi.Text = My.Settings.KodaSetAzi
        TextBoxRes.Text = My.Settings.KodaResection
        TextBoxFree.Text = My.Settings.KodaFreeStation
        TextBoxOriHt.Text = My.Settings.KodaOriHtTrans
        TextBoxMeasOri.Text = My.Settings.KodaMeasOri
        TextBoxMeas.Text = My.Settings.KodaMeas
        TextBoxImport.Text = My.Settings.KodaUserImport
    End Sub
End Class
