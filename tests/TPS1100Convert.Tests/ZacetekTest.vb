Public Class ZacetekTest
    ''' <summary>
    ''' Starts the program as a user does, in a new working folder, and waits for Form1_Load to
    ''' write the codes file from the settings' defaults.
    ''' </summary>
    <Fact>
    Public Sub ProgramZapiseKodeIzNastavitev()
        Dim mapa As String = Ui.NovaMapa()
        Dim kode As String = Path.Combine(mapa, "tps1100_kode.txt")
        Dim zagon As New ProcessStartInfo("mono", """" & Path.GetFullPath("TPS1100Convert.exe") & """") With {.WorkingDirectory = mapa, .UseShellExecute = False}
        Using program As Process = Process.Start(zagon)
            Dim rok As Date = Now.AddSeconds(60)
            Do Until File.Exists(kode) AndAlso File.ReadAllText(kode).Contains("KodaUserImport") OrElse Now > rok
                Threading.Thread.Sleep(200)
            Loop
            program.Kill()
        End Using
        Dim vsebina As String = File.ReadAllText(kode)
        Assert.StartsWith("DecimalnoLocilo = Pika", vsebina)
        Assert.Contains("KodaStojisce = 1" & vbCrLf, vsebina)
        Assert.Contains("KodaMeas = 90", vsebina)
        Assert.Contains("KodaUserImport = 99", vsebina)
    End Sub
End Class
