''' <summary>The editor (Uredi) and the two calculators.</summary>
Public Class UrejanjeTest
    ''' <summary>
    ''' Inserts a code line of each kind under Slovene culture, keeps the edits when a calculator
    ''' opened from its own menu closes, saves, saves a copy and reloads the main window on closing.
    ''' Text that is no number goes in as 0.
    ''' </summary>
    <Fact>
    Public Sub UrediVstaviShraniInZapre()
        ' NaloziJob returns the path of the job file; at the end, the saved editor text is
        ' compared with this file.
        Dim job As String = Ui.NaloziJob()
        Dim kopija As String = Path.Combine(Ui.NovaMapa(), "KOPIJA.GSI")
        Dim besedilo As String = ""
        Dim glavno As String = ""
        ' Ui.Odgovori registers the handler before the ButtonUrediDat click below opens Form2, so
        ' the whole handler runs while the editor is open; glavno is read only after the editor
        ' has closed.
        Ui.Run(Sub() Ui.Slovensko(Sub()
                   Ui.Odgovori(Function(f) TypeOf f Is Form2,
                               Sub(f)
                                   Dim urejevalnik As Form2 = CType(f, Form2)
                                   ' With the caret at 0, each insert goes to the top, and the
                                   ' caret moves past the new line, so the inserted lines keep
                                   ' their order ahead of the job's first line, *410001.
                                   urejevalnik.RichTextBoxEdit.SelectionStart = 0
                                   ' Index 7, with no field filled, yields only the word 41
                                   ' carrying 90.
                                   urejevalnik.ComBoxKoda.SelectedIndex = 7
                                   urejevalnik.ToolStripButton2.PerformClick()
                                   urejevalnik.ComBoxKoda.SelectedIndex = 9
                                   urejevalnik.ToolStripTextBox1.Text = "ST9"
                                   ' Under Slovene culture the comma is the decimal point: 1,555
                                   ' is written as 1555 in word 72.
                                   urejevalnik.ToolStripTextBox2.Text = "1,555"
                                   urejevalnik.ToolStripButton2.PerformClick()
                                   urejevalnik.ComBoxKoda.SelectedIndex = 10
                                   ' As the expected text shows, 20,4 lands in word 71 as 20.
                                   urejevalnik.ToolStripTextBox3.Text = "20,4"
                                   urejevalnik.ToolStripTextBox4.Text = "1013"
                                   urejevalnik.ToolStripButton2.PerformClick()
                                   ' Only field 4 changes here, so word 71 keeps 20 while x
                                   ' becomes 0 in word 72.
                                   urejevalnik.ToolStripTextBox4.Text = "x"
                                   urejevalnik.ToolStripButton2.PerformClick()
                                   urejevalnik.ComBoxKoda.SelectedIndex = 11
                                   ' The code-3 line takes ST9, still in field 1, and 45.3000
                                   ' becomes 4530000 in word 72.
                                   urejevalnik.ToolStripTextBox5.Text = "45.3000"
                                   urejevalnik.ToolStripButton2.PerformClick()
                                   ' Opening each calculator from the editor's menu and closing it
                                   ' must not alter the editor text, which is read only
                                   ' afterwards.
                                   urejevalnik.IzračunOrientacijeToolStripMenuItem.PerformClick()
                                   Okna.DialogIzracunHzCor.Close()
                                   urejevalnik.IzračunMeritveStMerToolStripMenuItem.PerformClick()
                                   Okna.FormIzracunMeasure.Close()
                                   urejevalnik.Activate()
                                   besedilo = urejevalnik.RichTextBoxEdit.Text
                                   urejevalnik.ShraniToolStripMenuItem.PerformClick()
                                   ' Gives the copy's path for the Save As step that follows; the
                                   ' copy is then checked against the same text.
                                   Ui.Datoteka(kopija)
                                   urejevalnik.ShraniKotToolStripMenuItem.PerformClick()
                                   urejevalnik.ZapriToolStripMenuItem.PerformClick()
                               End Sub)
                   Okna.Form1.ButtonUrediDat.PerformClick()
                   glavno = Okna.Form1.RichTextBox1.Text
               End Sub))
        Assert.StartsWith("*410000+0000000000000090 " & vbCrLf &
                          "*410000+0000000000000001 71....+0000000000000ST9 72....+0000000000001555 " & vbCrLf &
                          "*410000+0000000000000002 71....+0000000000000020 72....+0000000000001013 " & vbCrLf &
                          "*410000+0000000000000002 71....+0000000000000020 72....+0000000000000000 " & vbCrLf &
                          "*410000+0000000000000003 71....+0000000000000ST9 72....+0000000004530000 " & vbCrLf & "*410001", besedilo)
        ' Mono's RichTextBox saves plain text with LF line ends.
        Assert.Equal(besedilo.Replace(vbCr, ""), File.ReadAllText(job))
        Assert.Equal(besedilo.Replace(vbCr, ""), File.ReadAllText(kopija))
        ' The main window keeps CRLF line ends, so it matches besedilo unchanged.
        Assert.Equal(besedilo, glavno)
    End Sub

    ''' <summary>
    ''' Izračunaj fills the results, draws the line north up and fills the GSI line, Vstavi puts it
    ''' into the editor, and Zapisnik reads it back.
    ''' </summary>
    <Fact>
    Public Sub IzracunMeritveVstaviVrsticoVUrejevalnik()
        Ui.NaloziJob()
        Dim rezultati As String = ""
        Dim zapisnik As String = ""
        Dim stolpci As Integer() = {}
        Dim sestdeset As String = ""
        Dim konstanta As String = ""
        Dim risba As String = ""
        Ui.Run(Sub()
                   Ui.Odgovori(Function(f) TypeOf f Is Form2,
                               Sub(f)
                                   Dim urejevalnik As Form2 = CType(f, Form2)
                                   urejevalnik.IzračunMeritveStMerToolStripMenuItem.PerformClick()
                                   Dim izracun As FormIzracunMeasure = Okna.FormIzracunMeasure
                                   izracun.tbStnE.Text = "100" : izracun.tbStnN.Text = "100" : izracun.tbStnH.Text = "300" : izracun.tbStnHins.Text = "1.55"
                                   izracun.tbMerIme.Text = "P7" : izracun.tbMerE.Text = "130" : izracun.tbMerN.Text = "140" : izracun.tbMerH.Text = "301" : izracun.tbMerHpriz.Text = "1.5"
                                   izracun.cbPrizma.SelectedItem = "Leica Circ. Prism"
                                   izracun.Button1.PerformClick()
                                   ' dE 30 and dN 40 give a horizontal distance of 50 and Hz
                                   ' 36.8699°, which is 36.5212. The height difference is
                                   ' 301+1.5−300−1.55 = 0.95, the slope distance is √(50²+0.95²) =
                                   ' 50.009, and V = 90−atan(0.95/50) = 88.5441.
                                   rezultati = String.Join(" ", izracun.LabelIzrHz.Text, izracun.LabelIzrDh.Text, izracun.LabelIzrDhVis.Text, izracun.LabelIzrDs.Text, izracun.LabelIzrV.Text)
                                   ' The line to a point north-east of the station runs up and right from the centre
                                   ' (130, 130): read off the screen, as the form does not keep what it draws.
                                   Using slika As New Drawing.Bitmap(1, 1), zaslon As Drawing.Graphics = Drawing.Graphics.FromImage(slika)
                                       For Each y As Integer In {70, 190}
                                           ' The line starts at (130,130) and runs east 0.75 per
                                           ' unit north, so 60 px up at y=70 it passes x=175
                                           ' (DarkBlue). At y=190, the same x would be the
                                           ' mirrored, south-east case, which must stay clear.
                                           zaslon.CopyFromScreen(izracun.PointToScreen(New Drawing.Point(175, y)), Drawing.Point.Empty, slika.Size)
                                           risba &= (slika.GetPixel(0, 0).ToArgb = Drawing.Color.DarkBlue.ToArgb) & " "
                                       Next
                                   End Using
                                   ' The caret is moved to the top so that Vstavi inserts the line
                                   ' from this first calculation, for P7, before the inputs are
                                   ' changed below.
                                   urejevalnik.RichTextBoxEdit.SelectionStart = 0
                                   izracun.Button2.PerformClick()
                                   ' The results must sit in the columns of their headers, in the
                                   ' order Hz, V, D (poš.), D (hor.), dH.
                                   stolpci = {izracun.LabelIzrHz, izracun.LabelIzrV, izracun.LabelIzrDs, izracun.LabelIzrDh, izracun.LabelIzrDhVis}.Select(Function(l) izracun.TableLayoutPanel2.GetColumn(l)).ToArray
                                   ' 59°59'59.76" rounds up to 60°.
                                   izracun.tbStnE.Text = "0" : izracun.tbStnN.Text = "0" : izracun.tbMerE.Text = "259.8" : izracun.tbMerN.Text = "149.996"
                                   izracun.Button1.PerformClick()
                                   ' The second space-separated word of the GSI line is word 21,
                                   ' Hz.
                                   sestdeset = izracun.LabelIzrHz.Text & " " & izracun.tbGsiOut.Text.Split(" "c)(1)
                                   ' A point straight above the station, and the Red Laser constant under Slovene culture.
                                   Ui.Slovensko(Sub()
                                                    izracun.tbMerE.Text = "0" : izracun.tbMerN.Text = "0"
                                                    izracun.cbPrizma.SelectedItem = "Red Laser"
                                                    izracun.Button1.PerformClick()
                                                End Sub)
                                   ' Word index 6 is word 58; the expected value holds for Red
                                   ' Laser under Slovene culture.
                                   konstanta = izracun.tbGsiOut.Text.Split(" "c)(6)
                                   izracun.Close()
                                   ' Saves the editor, including the inserted line, before the
                                   ' editor is left.
                                   urejevalnik.BtnShraniF2.PerformClick()
                                   urejevalnik.ToolStripButton3.PerformClick()
                               End Sub)
                   Okna.Form1.ButtonUrediDat.PerformClick()
                   ' Converting the saved job puts the inserted line into the main window's
                   ' record, which is read as zapisnik.
                   Okna.Form1.tsbConvert.PerformClick()
                   zapisnik = Okna.Form1.RichTextBox1.Text
               End Sub)
        Assert.Equal("36.5212 50.000 0.950 50.009 88.5441", rezultati)
        ' Each result stands under its header: Hz, V, D (poš.), D (hor.), dH.
        Assert.Equal({0, 1, 2, 3, 4}, stolpci)
        Assert.Equal("60.0000 21.324+0000000006000000", sestdeset)
        Assert.Equal("58..16+0000000000000344", konstanta)
        Assert.Equal("True False ", risba)
        ' The line from the first calculation: P7, Hz, V, slope and horizontal distance, prism
        ' height, dH and the point's coordinates.
        Assert.Contains("P7 36.5212 88.5441 50.009 50.000 1.500 0.0000 0.950 130.000 140.000 301.000" & vbCrLf, zapisnik)
    End Sub

    ''' <summary>
    ''' Hz and its correction in D.MMSS summed, a GSI word read back, and both copied; text with a
    ''' comma for the point, or with minutes only, is read too.
    ''' </summary>
    <Fact>
    Public Sub PopravekOrientacijeSestejeKota()
        Dim izpis As String = ""
        Ui.Run(Sub()
                   Okna.Form1.Show()
                   ' tsbHzCor opens the dialog, which is then reached through Okna.
                   Okna.Form1.tsbHzCor.PerformClick()
                   Dim hzCor As DialogIzracunHzCor = Okna.DialogIzracunHzCor
                   hzCor.TextBox1.Text = "350.1530"
                   hzCor.TextBox2.Text = "20.5000"
                   ' 350°15'30" is 350.258333; adding 20°50' (20.833333) gives 371.091667, which
                   ' wraps past 360 to 11.091667, or 11.0530 in D.MMSS.
                   hzCor.ButtonIzr.PerformClick()
                   hzCor.ButtonKopirajHzTxt.PerformClick()
                   izpis = String.Join(" ", hzCor.MaskedTextBoxDegHz.Text, hzCor.MaskedTextBoxHzNov.Text, Clipboard.GetText())
                   hzCor.ButtonKopirajHzGsi.PerformClick()
                   izpis &= " " & Clipboard.GetText()
                   ' Word 21 is set by hand here; ButtonUpGsi reads it back into TextBox1 as
                   ' 30.1530. The doubled space in the expected text comes from a leading space in
                   ' that read-back value.
                   hzCor.MaskedTextBoxGsiHz.Text = "21.324+0000000003015300"
                   hzCor.ButtonUpGsi.PerformClick()
                   izpis &= " " & hzCor.TextBox1.Text
                   ' 10° 20' is 10.333333 in six decimals, just under 20 minutes.
                   hzCor.TextBox1.Text = "10.2000"
                   hzCor.TextBox2.Text = "0.0000"
                   hzCor.ButtonIzr.PerformClick()
                   izpis &= " " & hzCor.MaskedTextBoxHzNovDms.Text
                   Ui.Slovensko(Sub()
                                    hzCor.TextBox1.Text = "30,1530"
                                    ' Under Slovene culture 30,1530 is read with the comma, and
                                    ' 0.15 means 15 minutes: 30°15'30" plus 15' gives 30.3030.
                                    hzCor.TextBox2.Text = "0.15"
                                    hzCor.ButtonIzr.PerformClick()
                                End Sub)
                   izpis &= " " & hzCor.MaskedTextBoxHzNovDms.Text
                   hzCor.Close()
               End Sub)
        ' The tokens follow the order in which izpis was built: decimal Hz, new Hz, copied text,
        ' copied GSI word, the value read back, then the two D.MMSS results.
        Assert.Equal("350.258333 11.091667 11.0530 21.324+0000000001105300  30.1530 10.2000 30.3030", izpis)
    End Sub
End Class
