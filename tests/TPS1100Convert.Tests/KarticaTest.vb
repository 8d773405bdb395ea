''' <summary>Priprava Kartice and Zavarovanje Kartice, with a folder standing in for the card.</summary>
Public Class KarticaTest
    ''' <summary>
    ''' A file with known text in Virtualna Kartica\CODE must reach the card unchanged, and the
    ''' format command must be logged with the label typed in.
    ''' </summary>
    <Fact>
    Public Sub PripravaKarticeKopiraVirtualnoKarticoInFormatira()
        Dim kartica As String = Ui.NovaMapa()
        Directory.CreateDirectory(Path.Combine(Ui.Mapa, "Virtualna Kartica", "CODE"))
        File.WriteAllText(Path.Combine(Ui.Mapa, "Virtualna Kartica", "CODE", "TPS1100.crf"), "kode")
        Dim sporocila As New Text.StringBuilder
        ' Set before any UI work, so the log variable is already in place when the format command
        ' starts.
        Dim zapis As Func(Of String) = Ui.Zapisnik()
        Ui.Run(Sub() Okna.Form1.Show())
        Ui.Run(Sub()
                   Ui.Odgovori(Function(f) TypeOf f Is DialogPripravaKartice,
                               Sub(f)
                                   Dim dialog As DialogPripravaKartice = CType(f, DialogPripravaKartice)
                                   dialog.ComboBox1.Items.Add(kartica & "/")
                                   dialog.ComboBox1.SelectedIndex = 0
                                   dialog.TextBoxPogonIme.Text = "TPS"
                                   ' Message boxes are modal, so their answers are registered
                                   ' before each click: Pripravi asks twice (Yes, then No) and
                                   ' Format asks once.
                                   Ui.Sporocilo(sporocila, "Yes", "No")
                                   dialog.Button_Pripravi.PerformClick()
                                   Ui.Sporocilo(sporocila, "Yes")
                                   dialog.Button_Format.PerformClick()
                                   dialog.Button_Zapri.PerformClick()
                               End Sub)
                   Okna.Form1.tsbPripravaFormat.PerformClick()
               End Sub)
        Assert.Equal("kode", File.ReadAllText(Path.Combine(kartica, "CODE", "TPS1100.crf")))
        ' Pripravi creates the card's GSI and LOG folders as well.
        Assert.True(Directory.Exists(Path.Combine(kartica, "GSI")) AndAlso Directory.Exists(Path.Combine(kartica, "LOG")))
        Dim ukaz As String = zapis()
        ' Only the start and the end of the command are checked; TextBoxPogonIme's "TPS" becomes
        ' the /v: label.
        Assert.StartsWith("cmd /c format tmptps", ukaz)
        Assert.EndsWith(" /v:TPS /q" & vbLf, ukaz)
    End Sub

    <Fact>
    Public Sub ZavarovanjeKopiraKarticoVDatiranoMapo()
        Dim kartica As String = Ui.NovaMapa()
        Directory.CreateDirectory(Path.Combine(kartica, "GSI"))
        Directory.CreateDirectory(Path.Combine(kartica, "LOG"))
        File.Copy(Path.Combine(Ui.Mapa, "Data", "JOB1.GSI"), Path.Combine(kartica, "GSI", "JOB1.GSI"))
        Dim zavarovanja As String = Path.Combine(Ui.Mapa, "Zavarovanja")
        Directory.CreateDirectory(zavarovanja)
        ' Existing backup folders are noted first, so Single at the end fails unless the backup
        ' made exactly one new folder.
        Dim prej As String() = Directory.GetDirectories(zavarovanja)
        Dim sporocila As New Text.StringBuilder
        Dim zavarujPrej As Boolean = True
        Ui.Run(Sub() Okna.Form1.Show())
        Ui.Run(Sub()
                   Ui.Odgovori(Function(f) TypeOf f Is DialogZavarovanje,
                               Sub(f)
                                   Dim dialog As DialogZavarovanje = CType(f, DialogZavarovanje)
                                   ' Read before any selection, since cbPgon_SelectedIndexChanged
                                   ' is what enables the button.
                                   zavarujPrej = dialog.OK_Button.Enabled
                                   dialog.cbPgon.Items.Add(kartica & "/")
                                   dialog.cbPgon.SelectedIndex = 0
                                   ' The "OK" answer closes the message box shown after the copy,
                                   ' letting OK_Button_Click go on to close the dialog.
                                   Ui.Sporocilo(sporocila, "OK")
                                   dialog.OK_Button.PerformClick()
                               End Sub)
                   Okna.Form1.tsbPripravaZav.PerformClick()
               End Sub)
        ' Zavaruj waits for a card to be chosen.
        Assert.False(zavarujPrej)
        Dim nova As String = Directory.GetDirectories(zavarovanja).Except(prej).Single()
        Assert.Equal(File.ReadAllText(Path.Combine(kartica, "GSI", "JOB1.GSI")), File.ReadAllText(Path.Combine(nova, "GSI", "JOB1.GSI")))
        Assert.True(Directory.Exists(Path.Combine(nova, "LOG")))
        ' The message box text holds the full backup path, so it contains the new folder's
        ' date-and-time name.
        Assert.Contains(Path.GetFileName(nova), sporocila.ToString)
    End Sub
End Class
