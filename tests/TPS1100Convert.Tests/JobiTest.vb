''' <summary>Projekti, Odpri Job, Uvozi Job, Uvozi Točke and Kartica.</summary>
Public Class JobiTest
    ''' <summary>
    ''' Runs both routes into the manager, the toolbar button and then the menu item, and checks
    ''' that each selection reaches the main window's label and the saved ProjektMapa.
    ''' </summary>
    <Fact>
    Public Sub ProjektiUstvariInIzbereProjekt()
        Dim oznaka As String = ""
        Ui.Run(Sub() Okna.Form1.Show())
        Ui.Run(Sub()
                   ' The manager opens modeless: the lines after the click still reach its
                   ' controls, so no Odgovori is needed here.
                   Okna.Form1.ToolStripButtonProjekti.PerformClick()
                   Okna.FormGsiJobs.TextBoxNovProjekt.Text = "Test"
                   ' Creating the project also reloads the list with "Test" selected, so
                   ' ButtonIzberi picks it without a selection made by hand.
                   Okna.FormGsiJobs.ButtonNovProjekt.PerformClick()
                   Okna.FormGsiJobs.ButtonIzberi.PerformClick()
                   oznaka = Okna.Form1.ToolStripLabel2.Text
               End Sub)
        Assert.Equal("Test", oznaka)
        Assert.Equal("Projekti\Test", Nastavitve.ProjektMapa)
        Assert.True(Directory.Exists(Path.Combine(Ui.Mapa, "Projekti", "Test")))
        Ui.Run(Sub()
                   Okna.Form1.ManagerToolStripMenuItem.PerformClick()
                   Okna.FormGsiJobs.ListBoxProjekti.SelectedItem = "Virtualna Kartica"
                   Okna.FormGsiJobs.ButtonIzberi.PerformClick()
                   oznaka = Okna.Form1.ToolStripLabel2.Text
               End Sub)
        Assert.Equal("Virtualna Kartica", oznaka)
        Assert.Equal("Virtualna Kartica\GSI", Nastavitve.ProjektMapa)
    End Sub

    ''' <summary>The chosen job is loaded by OK and, in a second run, by a double-click.</summary>
    <Fact>
    Public Sub OdpriJobNaloziIzbranJob()
        ' NaloziJob copies JOB1.GSI into the default project's GSI folder, and JOB2.GSI is put
        ' beside it so the open dialog lists both.
        Dim job2 As String = Path.Combine(Path.GetDirectoryName(Ui.NaloziJob()), "JOB2.GSI")
        File.WriteAllText(job2, "*410099+0000000000000099 " & vbCrLf)
        Dim besedilo As String = ""
        Ui.Run(Sub()
                   ' Converting first replaces the raw job with the listing, so raw GSI after each
                   ' load shows that the load took place.
                   Okna.Form1.tsbConvert.PerformClick()
                   For Each ime As String In {"JOB1.GSI", "JOB2.GSI"}
                       ' The answer is registered before the click because the dialog is modal:
                       ' ToolStripButton2.PerformClick returns only once the timer's answer has
                       ' closed it.
                       Ui.Odgovori(Function(f) TypeOf f Is DialogJobOdpri,
                                   Sub(f)
                                       Dim dialog As DialogJobOdpri = CType(f, DialogJobOdpri)
                                       dialog.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.Text = ime).Selected = True
                                       If ime = "JOB1.GSI" Then
                                           dialog.OK_Button.PerformClick()
                                       Else
                                           ' A ListView double-click has no public trigger, so the
                                           ' protected Control.OnDoubleClick is invoked by
                                           ' reflection.
                                           GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog.ListView1, {EventArgs.Empty})
                                       End If
                                   End Sub)
                       Okna.Form1.ToolStripButton2.PerformClick()
                       ' JOB1 starts with "*410001" and JOB2 with "*410099", so the joined text
                       ' shows both loads and their order.
                       besedilo &= Okna.Form1.RichTextBox1.Text.Substring(0, 7)
                   Next
               End Sub)
        ' The file is deleted before the assertion, so a failure cannot leave JOB2.GSI in the
        ' project for later tests.
        File.Delete(job2)
        Assert.Equal("*410001*410099", besedilo)
    End Sub

    <Fact>
    Public Sub UvoziJobKopiraJobVProjekt()
        ' The job starts in a fresh temporary folder, so only the import can have put a copy under
        ' Virtualna Kartica\GSI.
        Dim vir As String = Path.Combine(Ui.NovaMapa(), "UVOZ.GSI")
        File.Copy(Path.Combine(Ui.Mapa, "Data", "JOB1.GSI"), vir)
        Dim besedilo As String = ""
        Ui.Run(Sub() Okna.Form1.Show())
        Ui.Run(Sub()
                   Ui.Datoteka(vir)
                   Okna.Form1.tsbOpenFile.PerformClick()
                   besedilo = Okna.Form1.RichTextBox1.Text
               End Sub)
        Assert.Equal(File.ReadAllText(vir), File.ReadAllText(Path.Combine(Ui.Mapa, "Virtualna Kartica", "GSI", "UVOZ.GSI")))
        Assert.StartsWith("*410001", besedilo)
    End Sub

    ''' <summary>
    ''' Runs of separators count as one, the blocks are numbered from 1 even after a job was
    ''' loaded, and a point or comma is the decimal sign under Slovene culture too.
    ''' </summary>
    <Fact>
    Public Sub UvoziTockeNapraviVrsticeGsi()
        Ui.NaloziJob()
        Dim seznam As String = Path.Combine(Ui.NovaMapa(), "TOCKE.txt")
        File.WriteAllText(seznam, "P1   100.000   200.000   300.000" & vbCrLf & "P2; 100,5; 200,5; 300" & vbCrLf)
        Dim besedilo As String = ""
        Dim stanje As String = ""
        ' Slovensko runs inside Run, so the culture changes on the UI thread where the import
        ' runs; set on the test thread, it would not reach the click.
        Ui.Run(Sub() Ui.Slovensko(Sub()
                                      Ui.Datoteka(seznam)
                                      Okna.Form1.tsbUvoziTocke.PerformClick()
                                      besedilo = Okna.Form1.RichTextBox1.Text
                                      stanje = Okna.Form1.ToolStripStatusLabel1.Text & " " & Okna.Form1.tsbSaveAs.Text
                                  End Sub))
        ' Each coordinate is written in thousandths, zero-padded to 16 digits: 100,5 gives 100500
        ' and 300 gives 300000. The id is right-aligned among zeros in 16 characters.
        Assert.Equal("*110001+00000000000000P1 81..00+0000000000100000 82..00+0000000000200000 83..00+0000000000300000 " & vbCrLf &
                     "*110002+00000000000000P2 81..00+0000000000100500 82..00+0000000000200500 83..00+0000000000300000 " & vbCrLf, besedilo)
        Assert.Equal("Prebrano: 2/2 vrstic Shrani GSI", stanje)
    End Sub

    <Fact>
    Public Sub KarticaKopiraJobVProjektInGaNalozi()
        Dim kartica As String = Ui.NovaMapa()
        Directory.CreateDirectory(Path.Combine(kartica, "GSI"))
        File.Copy(Path.Combine(Ui.Mapa, "Data", "JOB1.GSI"), Path.Combine(kartica, "GSI", "KARTICA.GSI"))
        Dim besedilo As String = ""
        Ui.Run(Sub() Okna.Form1.Show())
        Ui.Run(Sub()
                   Ui.Odgovori(Function(f) TypeOf f Is DialogKartica,
                               Sub(f)
                                   Dim dialog As DialogKartica = CType(f, DialogKartica)
                                   ' The dialog lists only ready removable drives, so the folder
                                   ' is added by hand, ending in a separator like a drive root.
                                   dialog.cbPgon.Items.Add(kartica & "/")
                                   dialog.cbPgon.SelectedIndex = 0
                                   dialog.ListViewGsiJob.Items(0).Selected = True
                                   dialog.OK_Button.PerformClick()
                               End Sub)
                   Okna.Form1.tsbKartica.PerformClick()
                   besedilo = Okna.Form1.tsbFileName.Text & " " & Okna.Form1.RichTextBox1.Text
               End Sub)
        Assert.True(File.Exists(Path.Combine(Ui.Mapa, "Virtualna Kartica", "GSI", "KARTICA.GSI")))
        Assert.StartsWith("KARTICA.GSI *410001", besedilo)
    End Sub
End Class
