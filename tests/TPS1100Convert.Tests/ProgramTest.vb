''' <summary>Nastavitve, Posodobitev, Info and Izhod.</summary>
Public Class ProgramTest
    ''' <summary>
    ''' Separator, decimal sign, a code and the log file changed and kept in tps1100_kode.txt on
    ''' closing; the codes exported, imported and reset on the way; a font chosen and applied.
    ''' </summary>
    <Fact>
    Public Sub NastavitveShraniKodeObZapiranju()
        Dim mapa As String = Ui.NovaMapa()
        Dim izvoz As String = Path.Combine(mapa, "izvoz.txt")
        Dim uvoz As String = Path.Combine(mapa, "uvoz.txt")
        Dim dnevnik As String = Path.Combine(mapa, "zapisnik.txt")
        ' One valid line and one without "=": the import sets KodaMeas to 97 and must get past the
        ' other line without throwing.
        File.WriteAllText(uvoz, "KodaMeas = 97" & vbCrLf & "brez enačaja" & vbCrLf)
        Dim kode As String = ""
        Dim pisava As String = ""
        Ui.Run(Sub()
                   Okna.Form1.Show()
                   Ui.Odgovori(Function(f) TypeOf f Is FormNastavitve,
                               Sub(f)
                                   Dim nastavitve As FormNastavitve = CType(f, FormNastavitve)
                                   Ui.Datoteka(izvoz)
                                   ' Exported before any change, so the file holds the default
                                   ' KodaMeas = 90.
                                   nastavitve.IzvoziKodeToolStripMenuItem.PerformClick()
                                   Ui.Datoteka(uvoz)
                                   nastavitve.UvoziKodeToolStripMenuItem.PerformClick()
                                   kode = nastavitve.TextBoxMeas.Text
                                   ' The reset returns KodaMeas to 90, so kode becomes "97 90".
                                   nastavitve.PonastaviKodeToolStripMenuItem.PerformClick()
                                   kode &= " " & nastavitve.TextBoxMeas.Text
                                   ' These two buttons lead to DecimalnoLocilo = Vejica and
                                   ' StolpciTab = 1 in the codes file.
                                   nastavitve.RadioButton2.Checked = True
                                   nastavitve.RadioButton4.Checked = True
                                   nastavitve.TextBoxMeas.Text = "95"
                                   Ui.Datoteka(dnevnik)
                                   ' Datoteka answers the file dialog that this button opens, and
                                   ' the chosen path becomes Form1.DatotekaLogfile.
                                   nastavitve.ButtonOdpriLog.PerformClick()
                                   ' Registered before ButtonFont's click because the font dialog
                                   ' is modal; the nested timer still ticks while that dialog
                                   ' runs.
                                   Ui.Odgovori(Function(d) d.Text = "Font",
                                               Sub(d)
                                                   ' Mono's font dialog: the size list first, the font list last.
                                                   Dim seznami = d.Controls.OfType(Of ListBox)()
                                                   ' The first font other than the saved Pisava is
                                                   ' taken, so the change shows in all three places
                                                   ' compared.
                                                   pisava = seznami.Last().Items.Cast(Of String).First(Function(i) i <> Ui.Nastavitve.Pisava)
                                                   seznami.Last().SelectedItem = pisava
                                                   seznami.First().SelectedItem = "11"
                                                   pisava &= " / 11"
                                                   d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                               End Sub)
                                   nastavitve.ButtonFont.PerformClick()
                                   pisava &= "|" & nastavitve.LabelFontInfo.Text
                                   ' Closing the settings writes tps1100_kode.txt, which is read
                                   ' next from the working directory.
                                   nastavitve.ButtonShraniZapri.PerformClick()
                               End Sub)
                   ' FormNastavitve is modal, so this click returns only after ButtonShraniZapri
                   ' has closed it.
                   Okna.Form1.NastavitveToolStripMenuItem.PerformClick()
                   pisava &= "|" & Okna.Form1.RichTextBox1.Font.Name & " / " & Okna.Form1.RichTextBox1.Font.Size
               End Sub)
        Dim datoteka As String = File.ReadAllText("tps1100_kode.txt")
        ' The UI thread and its settings outlive this test, and defaults are restored only when a
        ' new thread starts, so the changed values are put back by hand.
        Ui.Run(Sub()
                   Nastavitve.Stolpci = 0
                   Nastavitve.DecimalnoLocilo = "Pika"
                   Nastavitve.KodaMeas = "90"
               End Sub)
        Assert.Equal("97 90", kode)
        Assert.Contains("KodaMeas = 90" & vbCrLf, File.ReadAllText(izvoz))
        Assert.StartsWith("DecimalnoLocilo = Vejica" & vbCrLf & "StolpciTab = 1" & vbCrLf, datoteka)
        Assert.Contains("KodaMeas = 95" & vbCrLf, datoteka)
        Assert.Equal(dnevnik, Okna.Form1.DatotekaLogfile)
        Dim izbrana As String = pisava.Split("|"c)(0)
        ' The chosen font and size must appear alike in the dialog's pick, in LabelFontInfo and in
        ' RichTextBox1.
        Assert.Equal(izbrana & "|" & izbrana & "|" & izbrana, pisava)
    End Sub

    ''' <summary>
    ''' With the update address on the stand-in server: an older version shows "Ni posodobitev...",
    ''' a newer one offers the download page.
    ''' </summary>
    <Fact>
    Public Sub PosodobitevPrimerjaVerziji()
        Dim mapa As String = Ui.NovaMapa()
        ' The server is given this folder, so the file is reached under
        ' raw/branch/main/version.txt.
        Dim verzija As String = Path.Combine(mapa, "raw", "branch", "main", "version.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(verzija))
        ' The process is killed in Finally, so it never outlives the test, whether the test passes
        ' or fails.
        Dim streznik As Process = Process.Start(New ProcessStartInfo("update-server", """" & mapa & """ 18765") With {.UseShellExecute = False})
        Try
            Dim sporocila As New Text.StringBuilder
            For Each nova As String In {"0.9.0.0", "1.2.0.0"}
                File.WriteAllText(verzija, nova & vbLf)
                Ui.Run(Sub()
                           Nastavitve.PosodobitevNaslov = "http://127.0.0.1:18765"
                           Okna.Form1.Show()
                           ' The server may not be listening yet, so WebException is retried every
                           ' 200 ms for up to 10 seconds; after that, the When filter lets the
                           ' exception through.
                           Dim rok As Date = Now.AddSeconds(10)
                           Do
                               Try
                                   ' "OK" closes the no-update notice, and "No" declines opening
                                   ' the download page.
                                   Ui.Sporocilo(sporocila, If(nova = "0.9.0.0", "OK", "No"))
                                   Okna.Form1.PosodobitevToolStripMenuItem.PerformClick()
                                   Exit Do
                               Catch ex As Net.WebException When Now < rok
                                   Threading.Thread.Sleep(200)
                               End Try
                           Loop
                       End Sub)
            Next
            ' The message texts themselves use vbCrLf; each vbLf after them is added by AppendLine
            ' in Sporocilo.
            Assert.Equal("Trenutna verzija: 1.0.0.0" & vbCrLf & vbCrLf & "Ni posodobitev..." & vbLf &
                         "Trenutna verzija: 1.0.0.0" & vbCrLf & "Nova verzija: 1.2.0.0" & vbCrLf & vbCrLf & "Odprem stran za prenos?" & vbLf, sporocila.ToString)
        Finally
            streznik.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub InfoPokazeNaslovInVerzijo()
        Dim podatki As String = ""
        Ui.Run(Sub()
                   Okna.Form1.Show()
                   Ui.Odgovori(Function(f) TypeOf f Is SplashScreen1,
                               Sub(f)
                                   Dim info As SplashScreen1 = CType(f, SplashScreen1)
                                   ' These labels are filled by SplashScreen1_Load from
                                   ' My.Application.Info.
                                   podatki = info.ApplicationTitle.Text & " | " & info.Version.Text & " | " & info.Copyright.Text
                                   info.ButtonZapri.PerformClick()
                               End Sub)
                   Okna.Form1.InfoOAplikacijiToolStripMenuItem.PerformClick()
               End Sub)
        Assert.Equal("TPS1100 Convert | Verzija 1.0.0.0 | Copyright © Jan Novak / Example Studio", podatki)
    End Sub

    <Fact>
    Public Sub IzhodZapreProgram()
        ' Kept aside because its Visible is read after the UI thread has ended.
        Dim glavno As Form = Nothing
        Ui.Run(Sub()
                   glavno = Okna.Form1
                   glavno.Show()
                   ' Once Izhod ends the UI thread's message loop, the thread finishes and Tece
                   ' turns False; the next Run starts a new thread with default settings.
                   Okna.Form1.IzhodToolStripMenuItem.PerformClick()
               End Sub)
        Dim rok As Date = Now.AddSeconds(10)
        Do While Ui.Tece AndAlso Now < rok
            Threading.Thread.Sleep(100)
        Loop
        Assert.False(Ui.Tece)
        Assert.False(glavno.Visible)
    End Sub
End Class
