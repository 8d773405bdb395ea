Imports System.Threading

''' <summary>
''' Runs the tests' work on one STA thread with its own message loop, as the program runs on its
''' main thread, and answers the modal forms that a job opens on the way.
''' </summary>
Friend Module Ui
    Private okno As Form
    Private nit As Thread

    ''' <summary>The program's default form instances (My.Forms) of the UI thread.</summary>
    Public Property Okna As Global.TPS1100_Convert.My.MyProject.MyForms
    Public ReadOnly Property Nastavitve As Global.TPS1100_Convert.My.MySettings = Global.TPS1100_Convert.My.MySettings.Default
    ''' <summary>The program's folder: the default project's jobs lie in "Virtualna Kartica/GSI".</summary>
    Public ReadOnly Property Mapa As String = AppDomain.CurrentDomain.BaseDirectory

    Private Sub ZacniNit()
        ' Each run starts from the settings' defaults (the test host keeps what an earlier run
        ' saved), and Form1_Load writes the codes file from them.
        For Each nastavitev As Configuration.SettingsProperty In Nastavitve.Properties
            If nastavitev.PropertyType Is GetType(Integer) Then
                Nastavitve(nastavitev.Name) = CInt(Val(nastavitev.DefaultValue))
            Else
                Nastavitve(nastavitev.Name) = nastavitev.DefaultValue
            End If
        Next
        File.Delete("tps1100_kode.txt")
        ' Mono's file dialogs open in the folder they last showed; one deleted since then stops them.
        File.Delete(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".mono", "mwf_config"))
        Dim pripravljen As New ManualResetEvent(False)
        nit = New Thread(Sub()
                                Okna = Global.TPS1100_Convert.My.MyProject.Forms
                                okno = New Form()
                                Dim rocaj = okno.Handle
                                pripravljen.Set()
                                Application.Run()
                            End Sub)
        nit.SetApartmentState(ApartmentState.STA)
        nit.IsBackground = True
        nit.Start()
        pripravljen.WaitOne()
    End Sub

    ''' <summary>Runs the work on the UI thread and passes on what it throws.</summary>
    Public Sub Run(delo As Action)
        Dim napaka As Exception = Nothing
        If nit Is Nothing OrElse Not nit.IsAlive Then ZacniNit()
        okno.Invoke(Sub()
                        Try
                            delo()
                        Catch ex As Exception
                            napaka = ex
                        End Try
                    End Sub)
        If napaka IsNot Nothing Then Throw New Exception(napaka.Message, napaka)
    End Sub

    ''' <summary>
    ''' Once a visible form that fits opens (a modal one included), hands it to the answer.
    ''' </summary>
    Public Sub Odgovori(ustreza As Func(Of Form, Boolean), odgovor As Action(Of Form))
        Dim ura As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler ura.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
                                     If f.Visible AndAlso ustreza(f) Then
                                         ura.Stop()
                                         odgovor(f)
                                         Exit For
                                     End If
                                 Next
                             End Sub
        ura.Start()
    End Sub

    ''' <summary>
    ''' Puts the test job into the default project and loads it; returns
    ''' its path.
    ''' </summary>
    Public Function NaloziJob() As String
        Dim job As String = Path.Combine(Mapa, "Virtualna Kartica", "GSI", "JOB1.GSI")
        Directory.CreateDirectory(Path.GetDirectoryName(job))
        File.Copy(Path.Combine(Mapa, "Data", "JOB1.GSI"), job, True)
        NaloziJob(job)
        Return job
    End Function

    ''' <summary>Loads a job as DialogJobOdpri does.</summary>
    Public Sub NaloziJob(job As String)
        Run(Sub() Okna.Form1.Show())
        Run(Sub()
                Okna.Form1.datJob = job
                Okna.Form1.NaloziGsiJob()
            End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next message boxes, one button each, and adds their texts to besedilo.
    ''' </summary>
    Public Sub Sporocilo(besedilo As Text.StringBuilder, ParamArray gumbi() As String)
        Odgovori(Function(f) f.GetType().Name = "MessageBoxForm",
                 Sub(f)
                     besedilo.AppendLine(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                     f.Controls.OfType(Of Button)().First(Function(b) b.Text = gumbi(0)).PerformClick()
                     If gumbi.Length > 1 Then Sporocilo(besedilo, gumbi.Skip(1).ToArray)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Points the stand-ins in stubs/ at a new log and returns a reader that waits for what they
    ''' write there.
    ''' </summary>
    Public Function Zapisnik() As Func(Of String)
        Dim dnevnik As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("TPS1100_STUBS_LOG", dnevnik)
        Return Function()
                   Dim rok As Date = Now.AddSeconds(15)
                   Do While New FileInfo(dnevnik).Length = 0 AndAlso Now < rok
                       Thread.Sleep(100)
                   Loop
                   Return File.ReadAllText(dnevnik)
               End Function
    End Function

    ''' <summary>
    ''' Runs the work under Slovene culture, whose decimal sign is a comma and whose group sign is a
    ''' point, as on the surveyors' machines the program is made for.
    ''' </summary>
    Public Sub Slovensko(delo As Action)
        Dim kultura As Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sl-SI")
        Try
            delo()
        Finally
            Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

    ''' <summary>A new empty folder in the temporary folder.</summary>
    Public Function NovaMapa() As String
        Dim mapa As String = Path.Combine(Path.GetTempPath(), "tps1100_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(mapa)
        Return mapa
    End Function

    Public ReadOnly Property Tece As Boolean
        Get
            Return nit IsNot Nothing AndAlso nit.IsAlive
        End Get
    End Property

    ''' <summary>Answers the next open or save file dialog with the full path of a file.</summary>
    Public Sub Datoteka(pot As String)
        Odgovori(Function(f) f.GetType().Name = "DialogForm",
                 Sub(f)
                     f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = pot
                     f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                 End Sub)
    End Sub
End Module
