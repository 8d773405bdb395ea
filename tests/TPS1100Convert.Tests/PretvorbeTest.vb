''' <summary>Zapisnik, GEO, Točke, Grafika, Shrani and Na Začetek on the test job.</summary>
Public Class PretvorbeTest
    ''' <summary>
    ''' The button is passed as a function so it is looked up inside Run, on the UI thread, after
    ''' Run has set Okna.
    ''' </summary>
    Private Function Izpis(gumb As Func(Of ToolStripItem)) As String
        Dim besedilo As String = ""
        Ui.Run(Sub()
                   gumb().PerformClick()
                   besedilo = Okna.Form1.RichTextBox1.Text
               End Sub)
        Return besedilo
    End Function

    <Fact>
    Public Sub ZapisnikIzpiseMeritveInPustiIdTocke()
        Ui.NaloziJob()
        Dim zapisnik As String = Izpis(Function() Okna.Form1.tsbConvert)
        Assert.Contains("Merjeno" & vbCrLf & "----------------------" & vbCrLf & "PtID Azi V SD HD RefHt PrCons HtDif E N H PtCode", zapisnik)
        ' Station ST1 stands at E 100, N 200. A horizontal distance of 10 at azimuth 90 gives E
        ' 100 + 10·sin 90° = 110 and N 200 + 10·cos 90° = 200.
        Assert.Contains(vbCrLf & "P1 90.0000 90.0000 10.000 10.000 1.500 0.0000 0.000 110.000 200.000 300.000" & vbCrLf, zapisnik)
        ' With "Pika" commas become dots, but not in the point id.
        Assert.Contains(vbCrLf & "P2,5 180.0000 90.0000 20.000", zapisnik)
    End Sub

    <Fact>
    Public Sub GeoIzpiseSkripto()
        Ui.NaloziJob()
        Dim geo As String = Izpis(Function() Okna.Form1.ToolStripButtonGeo)
        Assert.Equal("ST1 1.550" & vbCrLf & "OR1 45.3000" & vbCrLf & "ST1 1.500" & vbCrLf & "20 759.81" & vbCrLf & "OR1 45.3000" & vbCrLf & "0 0" & vbCrLf &
                     "P1 90.0000 90.0000 10.000 1.500" & vbCrLf & "P2,5 180.0000 90.0000 20.000 1.500" & vbCrLf & "-1 0 0 0 0" & vbCrLf, geo)
    End Sub

    <Fact>
    Public Sub TockeIzpiseSeznamInObsegVsakicZnova()
        Ui.NaloziJob()
        Dim tocke As String = Izpis(Function() Okna.Form1.tsbPointsOnly)
        ' Station and orientation points are listed with the measurements, tagged STA, ORI and
        ' MEAS. P2,5 at azimuth 180 and distance 20 gives N 200 − 20 = 180.
        Assert.Equal("ST1 100.000 200.000 300.000 STA" & vbCrLf & "OR1 135.355 235.355 300.000 ORI" & vbCrLf &
                     "P1 110.000 200.000 300.000 MEAS" & vbCrLf & "P2,5 100.000 180.000 300.000 MEAS" & vbCrLf, tocke)
        ' The extents cover every listed point, the orientation point included: E runs from 100 to
        ' 135.355 and N from 180 to 235.355.
        Assert.Equal({100, 135.355, 180, 235.355}, {Okna.Form1.kooEMin, Okna.Form1.kooEMax, Okna.Form1.kooNMin, Okna.Form1.kooNMax})
        Assert.True(Okna.Form1.ToolStripButton3.Enabled)
        ' A second listing of a job elsewhere starts its extents afresh.
        EnaTocka()
        Izpis(Function() Okna.Form1.tsbPointsOnly)
        Assert.Equal({10, 10, 20, 20}, {Okna.Form1.kooEMin, Okna.Form1.kooEMax, Okna.Form1.kooNMin, Okna.Form1.kooNMax})
        ' A station at E 0, N 0 counts: 0 is a coordinate, not "not set yet".
        NaloziVrstice("NIC.GSI", "*410001+0000000000000010 ", "*110002+0000000000000ST0 84..10+0000000000000000 85..10+0000000000000000 86..10+0000000000100000 ",
                      "*410003+0000000000000090 ", "*110004+00000000000000A1 81..00+0000000000010000 82..00+0000000000005000 83..00+0000000000100000 ",
                      "*110005+00000000000000A2 81..00+0000000000030000 82..00+0000000000020000 83..00+0000000000100000 ")
        Izpis(Function() Okna.Form1.tsbPointsOnly)
        Assert.Equal({0, 30, 0, 20}, {Okna.Form1.kooEMin, Okna.Form1.kooEMax, Okna.Form1.kooNMin, Okna.Form1.kooNMax})
        ' kooFaktor scales the larger extent to 1000 units; here E spans 30 against N's 20, so the
        ' factor is 1000 / 30.
        Assert.Equal(1000 / 30, Okna.Form1.kooFaktor)
    End Sub

    Private Sub EnaTocka()
        NaloziVrstice("ENA.GSI", "*410001+0000000000000090 ", "*110002+00000000000000P9 81..00+0000000000010000 82..00+0000000000020000 83..00+0000000000003000 ")
    End Sub

    ''' <summary>
    ''' Writes the lines as a job into the default project's GSI folder and loads it through
    ''' Ui.NaloziJob.
    ''' </summary>
    Private Sub NaloziVrstice(ime As String, ParamArray vrstice() As String)
        Dim job As String = Path.Combine(Ui.Mapa, "Virtualna Kartica", "GSI", ime)
        File.WriteAllLines(job, vrstice)
        Ui.NaloziJob(job)
    End Sub

    <Fact>
    Public Sub GrafikaNariseTockeNaNjihovaMesta()
        Ui.NaloziJob()
        Izpis(Function() Okna.Form1.tsbPointsOnly)
        Dim slika As Drawing.Bitmap = Nothing
        Dim velikost As Drawing.Size
        Ui.Run(Sub()
                   Okna.Form1.ToolStripButton3.PerformClick()
                   velikost = Okna.FormGrafika.ClientSize
                   slika = New Drawing.Bitmap(Okna.FormGrafika.Width, Okna.FormGrafika.Height)
                   Okna.FormGrafika.DrawToBitmap(slika, New Drawing.Rectangle(Drawing.Point.Empty, slika.Size))
               End Sub)
        ' The larger extent (N, 55.355) fills the square inside a 30 pixel margin, north up.
        Dim merilo As Double = (Math.Min(velikost.Width, velikost.Height) - 60) / 55.355
        ' The station is at the minimum E, so x is the 30 pixel margin. Its N 200 lies 20 above
        ' the minimum 180, so y = height − 30 − 20·merilo, which falls inside the red triangle.
        Dim postaja As Drawing.Color = slika.GetPixel(30, CInt(velikost.Height - 30 - 20 * merilo))
        ' P1 lies 10 east of the station at the same N, so its dot of radius 3 is centred
        ' 10·merilo further right.
        Dim p1 As Drawing.Color = slika.GetPixel(CInt(30 + 10 * merilo), CInt(velikost.Height - 30 - 20 * merilo))
        Assert.Equal(Drawing.Color.Red.ToArgb, postaja.ToArgb)
        Assert.Equal(Drawing.Color.DarkBlue.ToArgb, p1.ToArgb)
        ' One point: both extents 0 and kooFaktor Infinity, and the drawing still opens.
        EnaTocka()
        Izpis(Function() Okna.Form1.tsbPointsOnly)
        Ui.Run(Sub()
                   Okna.Form1.ToolStripButton3.PerformClick()
                   Okna.FormGrafika.DrawToBitmap(slika, New Drawing.Rectangle(Drawing.Point.Empty, slika.Size))
                   ' Closed so the drawing does not stay open for later tests on the same UI
                   ' thread.
                   Okna.FormGrafika.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ShraniZapiseIzpisInVrsticoVZapisnik()
        Dim job As String = Ui.NaloziJob()
        Izpis(Function() Okna.Form1.tsbConvert)
        Dim cilj As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".mer")
        Ui.Run(Sub()
                   Ui.Datoteka(cilj)
                   Okna.Form1.tsbSaveAs.PerformClick()
               End Sub)
        Assert.StartsWith("TPS 1100 Zapisnik", File.ReadAllText(cilj))
        ' Saving also appends a line ending in " | source -> target" to the log file named by
        ' DatotekaLogfile.
        Assert.EndsWith(" | " & job & " -> " & cilj & vbCrLf, File.ReadAllText(Okna.Form1.DatotekaLogfile))
    End Sub

    <Fact>
    Public Sub NaZacetekPostaviKazalecNaZacetek()
        Ui.NaloziJob()
        Dim polozaj As Integer = -1
        Ui.Run(Sub()
                   ' Moves the caret away from 0 first, so a 0 afterwards can only come from
                   ' tsbZacetek.
                   Okna.Form1.RichTextBox1.SelectionStart = 100
                   Okna.Form1.tsbZacetek.PerformClick()
                   polozaj = Okna.Form1.RichTextBox1.SelectionStart
               End Sub)
        Assert.Equal(0, polozaj)
    End Sub
End Class
