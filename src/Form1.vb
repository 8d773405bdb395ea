' Main window that loads survey record files into a text box and turns them into other text
' listings: a readable record, a list of stations and points with coordinate extents, a
' space-separated listing with setup separators, and fixed-width block lines built from a plain
' point list. OdpriDatotekoGsi, NaloziGsiJob and UvoziGsiJob each leave the source path in
' OpenFileDialog1.FileName and its line count in streamLines. The converters reopen that path, so
' one of these loaders has to run first, and they enable the conversion buttons. Section codes
' come from Koda settings that NaloziNast fills from tps1100_kode.txt at start. ShraniDatoteko
' writes whatever the text box holds and appends a line to the log file. The toolbar's enabled
' states follow which step ran last.
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' Path of the log file that ShraniDatoteko appends to; Form1_Load puts a default in My
    ''' Documents when the setting is empty.
    ''' </summary>
    Public DatotekaLogfile As String = My.Settings.DatLogfile    'Datoteka kamor shranjujem log izvoze
    ''' <summary>
    ''' Path that NaloziGsiJob opens; it must hold a full file path before that call, because it
    ''' goes straight into OpenFileDialog1.FileName and a StreamReader.
    ''' </summary>
    Public datJob As Object     'Zadnje odprta datoteka JOB
    ''' <summary>
    ''' Line count of the last loaded file, set by the loaders and by PripraviDatotekoGsi;
    ''' tsbConvert_Click and the loaders turn it into the progress bar maximum, which the status
    ''' texts show as the total.
    ''' </summary>
    Public streamLines As Integer = 0   'Število vrstic v prebranem GSI
    ''' <summary>
    ''' Coordinate extents, filled only by tsbPointsOnly_Click: E from words 81 and 84, N from words
    ''' 82 and 85, heights never.
    ''' </summary>
    Public kooEMin As Double    'Minimum
    Public kooEMax As Double    'Maximum
    Public kooNMin As Double    'Minimum
    Public kooNMax As Double    'Maximum
    ''' <summary>
    ''' Span Max minus Min; stays NaN when the listing found no coordinate for that axis.
    ''' </summary>
    Public kooEdelta As Double    'Razlika
    Public kooNdelta As Double    'Razlika
    ''' <summary>
    ''' Holds a Double: 1000 divided by the larger span, so the wider axis maps to 1000 units. An E
    ''' span of 250 and an N span of 100 give 1000 / 250 = 4.
    ''' </summary>
    Public kooFaktor As Object
    ''' <summary>
    ''' Runs once at start: fills missing log and font settings, shows title and version, then loads
    ''' code settings before showing the project.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty setting means no log file has been chosen yet; the default is saved at once, so
        ' later runs and the text box below show the same path.
        If DatotekaLogfile = "" Then
            DatotekaLogfile = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "TPS1100_zapisnik.txt")
            My.Settings.DatLogfile = DatotekaLogfile
            My.Settings.Save()
        End If

        ' The title gets only major and minor; the text box below shows all four version parts.
        Me.Text = My.Application.Info.Title & " " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString

        RichTextBox1.AppendText(My.Settings.DatLogfile & vbCrLf & vbCrLf & "Verzija: " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & "." & My.Application.Info.Version.Build.ToString & "." & My.Application.Info.Version.Revision.ToString)

        ' An empty font name marks the first run: the designer font is stored, so the New Font
        ' below always has a name and size to rebuild from.
        If My.Settings.Pisava = "" Then
            My.Settings.Pisava = RichTextBox1.Font.Name
            My.Settings.PisavaVelikost = RichTextBox1.Font.Size
            My.Settings.Save()
        End If

        RichTextBox1.Font = New Font(My.Settings.Pisava, My.Settings.PisavaVelikost)

        ' Must run before any conversion, since every section test compares against the Koda
        ' settings it loads.
        NaloziNast()

        PrikaziProjekt()
    End Sub

    ''' <summary>
    ''' Shows the current project in ToolStripLabel2; FormGsiJobs calls it after a choice.
    ''' </summary>
    Public Sub PrikaziProjekt()
        ' The project name is shown as is; only the exact text "Virtualna Kartica" gets the card
        ' icon, and any other value gets the folder icon.
        ToolStripLabel2.Text = My.Settings.Projekt
        If ToolStripLabel2.Text = "Virtualna Kartica" Then
            ToolStripLabel2.Image = My.Resources.icons8_micro_sd_50
        Else
            ToolStripLabel2.Image = My.Resources.icons8_browse_folder_50_2
        End If

    End Sub

    ''' <summary>
    ''' Syncs the code settings with tps1100_kode.txt, looked up relative to the current working
    ''' directory. If it exists, its values overwrite the settings. Otherwise the current settings
    ''' are written out in the same Name = Value form, so the next run reads them back.
    ''' </summary>
    Public Sub NaloziNast()
        If My.Computer.FileSystem.FileExists("tps1100_kode.txt") Then
            'Branje nastavitev iz datoteke
            Dim reader As IO.StreamReader
            reader = New IO.StreamReader("tps1100_kode.txt")
            Do While Not reader.EndOfStream
                ' Each line is "Name = Value"; a line without "=" (a blank one too) is skipped, and
                ' text after a second "=" is ignored.
                Dim nast() As String = reader.ReadLine.Split("=")
                If nast.Length < 2 Then Continue Do
                ' Spaces are removed on both sides, so "KodaMeas = AB 1" gives the name KodaMeas
                ' and the value AB1, and a value cannot keep inner spaces. Names matching none of
                ' the checks below are ignored, and a name given twice keeps its last value.
                Dim nastName As String = Replace(nast(0), " ", "")
                Dim nastValue As String = Replace(nast(1), " ", "")

                If nastName = "DecimalnoLocilo" Then
                    My.Settings.DecimalnoLocilo = nastValue
                End If
                If nastName = "StolpciTab" Then
                    ' The key StolpciTab maps to the setting Stolpci; the converters read 0 as
                    ' space-separated columns and 1 as tab-separated.
                    My.Settings.Stolpci = nastValue
                End If
                If nastName = "KodaStojisce" Then
                    My.Settings.KodaStojisce = nastValue
                End If
                If nastName = "KodaStojisceInfo" Then
                    My.Settings.KodaStojisceInfo = nastValue
                End If
                If nastName = "KodaStojisceOri" Then
                    My.Settings.KodaStojisceOri = nastValue
                End If
                If nastName = "KodaQuickSet" Then
                    My.Settings.KodaQuickSet = nastValue
                End If
                If nastName = "KodaSetAzi" Then
                    My.Settings.KodaSetAzi = nastValue
                End If
                If nastName = "KodaResection" Then
                    My.Settings.KodaResection = nastValue
                End If
                If nastName = "KodaFreeStation" Then
                    My.Settings.KodaFreeStation = nastValue
                End If
                If nastName = "KodaOriHtTrans" Then
                    My.Settings.KodaOriHtTrans = nastValue
                End If
                If nastName = "KodaMeasOri" Then
                    My.Settings.KodaMeasOri = nastValue
                End If
                If nastName = "KodaMeas" Then
                    My.Settings.KodaMeas = nastValue
                End If
                If nastName = "KodaUserImport" Then
                    My.Settings.KodaUserImport = nastValue
                End If
            Loop
            reader.Close()
            reader.Dispose()
            ' Saved once after the whole file, so the values read persist to the next run.
            My.Settings.Save()
        Else
            'Priprava datoteke z nastavitvami
            Dim stNastavitev As String = ""
            stNastavitev = stNastavitev & "DecimalnoLocilo = " & My.Settings.DecimalnoLocilo & vbCrLf
            ' Written under the key StolpciTab, the name the reader above expects.
            stNastavitev = stNastavitev & "StolpciTab = " & My.Settings.Stolpci.ToString & vbCrLf
            stNastavitev = stNastavitev & "KodaStojisce = " & My.Settings.KodaStojisce & vbCrLf
            stNastavitev = stNastavitev & "KodaStojisceInfo = " & My.Settings.KodaStojisceInfo & vbCrLf
            stNastavitev = stNastavitev & "KodaStojisceOri = " & My.Settings.KodaStojisceOri & vbCrLf
            stNastavitev = stNastavitev & "KodaQuickSet = " & My.Settings.KodaQuickSet & vbCrLf
            stNastavitev = stNastavitev & "KodaSetAzi = " & My.Settings.KodaSetAzi & vbCrLf
            stNastavitev = stNastavitev & "KodaResection = " & My.Settings.KodaResection & vbCrLf
            stNastavitev = stNastavitev & "KodaFreeStation = " & My.Settings.KodaFreeStation & vbCrLf
            stNastavitev = stNastavitev & "KodaOriHtTrans = " & My.Settings.KodaOriHtTrans & vbCrLf
            stNastavitev = stNastavitev & "KodaMeasOri = " & My.Settings.KodaMeasOri & vbCrLf
            stNastavitev = stNastavitev & "KodaMeas = " & My.Settings.KodaMeas & vbCrLf
            stNastavitev = stNastavitev & "KodaUserImport = " & My.Settings.KodaUserImport & vbCrLf
            ' False overwrites, but this branch runs only when the file is missing, so a file the
            ' user has edited is not replaced here.
            My.Computer.FileSystem.WriteAllText("tps1100_kode.txt", stNastavitev, False)
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a file, shows it line by line and makes it the source for the converters,
    ''' which reopen OpenFileDialog1.FileName. A cancelled dialog leaves text, settings and buttons
    ''' as they were.
    ''' </summary>
    Public Sub OdpriDatotekoGsi()
        OpenFileDialog1.ReadOnlyChecked = False
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.Clear()
            ToolStripProgressBar1.Value = 0
            ' The counter restarts at 0 so it covers this file only; it becomes the progress
            ' maximum below.
            streamLines = 0
            Dim reader As IO.StreamReader
            reader = New IO.StreamReader(OpenFileDialog1.FileName)
            Do While Not reader.EndOfStream
                ' Each line gets CRLF appended, so the box shows the file with uniform line ends.
                RichTextBox1.AppendText(reader.ReadLine & vbCrLf)
                streamLines += 1
            Loop
            ToolStripProgressBar1.Maximum = streamLines
            reader.Close()
            reader.Dispose()
            ' SafeFileName is the name without folders; the folder goes to ZadnjaMapa and the
            ' status bar.
            My.Settings.Datoteka = OpenFileDialog1.SafeFileName
            My.Settings.ZadnjaMapa = Path.GetDirectoryName(OpenFileDialog1.FileName)
            tsbFileName.Text = My.Settings.Datoteka
            tsbFileName.ToolTipText = OpenFileDialog1.FileName
            ToolStripStatusLabel1.Text = My.Settings.ZadnjaMapa
            ' Saving stays off until a converter has filled the box with output.
            tsbSaveAs.Text = "Shrani ..."
            tsbSaveAs.Enabled = False
            ShraniToolStripMenuItem.Enabled = False
            ' The conversion buttons are enabled only once a source path is set.
            tsbConvert.Enabled = True
            tsbPointsOnly.Enabled = True
            ToolStripButtonGeo.Enabled = True
            ButtonUrediDat.Enabled = True
            ' The Info background marks unconverted source text; converters and saving change the
            ' colour.
            RichTextBox1.BackColor = SystemColors.Info
            LabelDatoteka.Image = My.Resources.icons8_ok_50
            My.Settings.Save()
        End If
        OpenFileDialog1.Dispose()
    End Sub
    ''' <summary>
    ''' Same loading steps as OdpriDatotekoGsi without a dialog: the path comes from datJob, so
    ''' callers set datJob first. Unlike the open handlers, it leaves ToolStripButton3 as it is.
    ''' </summary>
    Public Sub NaloziGsiJob()

        RichTextBox1.Clear()
        ToolStripProgressBar1.Value = 0
        streamLines = 0
        ' Writing the path into the dialog makes it the shared source that tsbConvert_Click,
        ' tsbPointsOnly_Click, ToolStripButtonGeo_Click and ShraniDatoteko read.
        OpenFileDialog1.FileName = datJob
        Dim reader As IO.StreamReader
        reader = New IO.StreamReader(OpenFileDialog1.FileName)
        Do While Not reader.EndOfStream
            RichTextBox1.AppendText(reader.ReadLine & vbCrLf)
            streamLines += 1
        Loop
        ToolStripProgressBar1.Maximum = streamLines
        reader.Close()
        reader.Dispose()
        My.Settings.Datoteka = OpenFileDialog1.SafeFileName
        My.Settings.ZadnjaMapa = Path.GetDirectoryName(OpenFileDialog1.FileName)
        tsbFileName.Text = My.Settings.Datoteka
        tsbFileName.ToolTipText = OpenFileDialog1.FileName
        ToolStripStatusLabel1.Text = My.Settings.ZadnjaMapa
        tsbSaveAs.Text = "Shrani ..."
        tsbSaveAs.Enabled = False
        ShraniToolStripMenuItem.Enabled = False
        tsbConvert.Enabled = True
        tsbPointsOnly.Enabled = True
        ToolStripButtonGeo.Enabled = True
        ButtonUrediDat.Enabled = True
        RichTextBox1.BackColor = SystemColors.Info
        LabelDatoteka.Image = My.Resources.icons8_ok_50
        My.Settings.Save()
        OpenFileDialog1.Dispose()

    End Sub
    ''' <summary>
    ''' Copies the chosen file into the project folder and loads the copy, so later conversions and
    ''' the save log name the copy rather than the original.
    ''' </summary>
    Public Sub UvoziGsiJob()
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Project folder is the application folder followed by ProjektMapa, for example
            ' <app>\Projekti\ when ProjektMapa is Projekti.
            Dim DirAll As String = My.Application.Info.DirectoryPath & "\" & My.Settings.ProjektMapa & "\"   'Mapa projekti
            Dim fileFrom As String = OpenFileDialog1.FileName   'Datoteka od kod
            Dim fileTo As String = Path.GetFileName(OpenFileDialog1.FileName)   'Datoteka do
            Dim datoteka As String = DirAll & fileTo            'Datoteka kopija
            ' True overwrites a file of the same name already in the project folder.
            My.Computer.FileSystem.CopyFile(fileFrom, datoteka, True)
            ' Points the shared source path at the copy.
            OpenFileDialog1.FileName = datoteka
            RichTextBox1.Clear()
            ToolStripProgressBar1.Value = 0
            streamLines = 0
            Dim reader As IO.StreamReader
            reader = New IO.StreamReader(OpenFileDialog1.FileName)
            Do While Not reader.EndOfStream
                RichTextBox1.AppendText(reader.ReadLine & vbCrLf)
                streamLines += 1
            Loop
            ToolStripProgressBar1.Maximum = streamLines
            reader.Close()
            reader.Dispose()
            My.Settings.Datoteka = OpenFileDialog1.SafeFileName
            My.Settings.ZadnjaMapa = Path.GetDirectoryName(datoteka)
            tsbFileName.Text = My.Settings.Datoteka
            ' The status bar shows source -> copy instead of only the folder.
            ToolStripStatusLabel1.Text = fileFrom & " -> " & datoteka
            tsbSaveAs.Text = "Shrani ..."
            tsbSaveAs.Enabled = False
            ShraniToolStripMenuItem.Enabled = False
            tsbConvert.Enabled = True
            tsbPointsOnly.Enabled = True
            ToolStripButtonGeo.Enabled = True
            ButtonUrediDat.Enabled = True
            RichTextBox1.BackColor = SystemColors.Info
            LabelDatoteka.Image = My.Resources.icons8_ok_50
            My.Settings.Save()
        End If
        OpenFileDialog1.Dispose()

    End Sub
    ''' <summary>
    ''' Turns a plain point list (id, E, N, H per line) into fixed-width block lines in the text box
    ''' and prepares saving as .GSI. It reads through OpenFileDialogTocke and leaves
    ''' OpenFileDialog1.FileName unchanged, so the converters keep working on the earlier source.
    ''' </summary>
    Public Sub PripraviDatotekoGsi()
        If OpenFileDialogTocke.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.Clear()
            streamLines = 0
            Dim reader As IO.StreamReader
            reader = New IO.StreamReader(OpenFileDialogTocke.FileName)
            Do While Not reader.EndOfStream
                ' Counted before the skip test, so a skipped line still uses up a block number: if
                ' the second line is blank, the next point gets 0003.
                streamLines += 1
                ' Space, semicolon and tab separate fields, and a comma is read as the decimal
                ' point. A run of separators counts as one, and a line with fewer than four fields
                ' (a blank one too) is skipped.
                Dim tock() As String = reader.ReadLine.Replace(" ", vbTab).Replace(";", vbTab).Replace(",", ".").Split(vbTab.ToCharArray, StringSplitOptions.RemoveEmptyEntries)
                If tock.Length < 4 Then Continue Do
                ' The id is padded to 16 characters: block 2 with id P12 gives
                ' "*110002+0000000000000P12 ". The block number is the line's number in the point
                ' list.
                Dim tockId As String = "*11" & Format(streamLines, "0000") & "+" & tock(0).PadLeft(16, "0") & " "   'To je stevilka točke
                ' Values are read with the point whatever the culture (Val), multiplied by 1000 and
                ' padded to 16 digits: 1234.567 → "81..00+0000000001234567".
                Dim tockeE As Double = Val(tock(1)) * 1000
                ' The second field goes to word 81 and the third to 82. Format without decimals
                ' rounds to whole thousandths: 12.3456 becomes 12345.6, written as
                ' 0000000000012346.
                Dim tockaE As String = "81..00+" & Format(tockeE, "#0000000000000000") & " "   'N (e) S
                Dim tockeN As Double = Val(tock(2)) * 1000
                Dim tockaN As String = "82..00+" & Format(tockeN, "#0000000000000000") & " "   'E (n) W
                Dim tockeH As Double = Val(tock(3)) * 1000
                Dim tockaH As String = "83..00+" & Format(tockeH, "#0000000000000000") & " "   'H
                ' Each point gives one line of four space-terminated words: id, 81, 82 and 83.
                RichTextBox1.AppendText(tockId & tockaE & tockaN & tockaH & vbCrLf)
            Loop
            ToolStripProgressBar1.Maximum = streamLines
            reader.Close()
            reader.Dispose()
            ' Both numbers are streamLines here, since Maximum was just set from it.
            ToolStripStatusLabel1.Text = "Prebrano: " & streamLines.ToString & "/" & ToolStripProgressBar1.Maximum.ToString & " vrstic"
            ' The filter and default name prepare the save dialog for block output.
            SaveFileDialog1.Filter = "GSI datoteka|*.GSI"
            SaveFileDialog1.FileName = Path.GetFileNameWithoutExtension(OpenFileDialogTocke.FileName)
            tsbSaveAs.Enabled = True
            ShraniToolStripMenuItem.Enabled = True
            tsbSaveAs.Text = "Shrani GSI"
        End If
    End Sub
    ''' <summary>
    ''' Saves the text box as plain text to a file the user chooses and appends a log line of the
    ''' form yyyy/MM/dd HH:mm:ss | source -&gt; target.
    ''' </summary>
    Public Sub ShraniDatoteko()
        'https://www.vbforums.com/showthread.php?535333-How-to-save-data-from-a-RichTextBox-control-to-your-LogFile-.txt
        SaveFileDialog1.FileName = Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)
        ' The dialog starts in the folder of the last successful save, which is stored below.
        SaveFileDialog1.InitialDirectory = My.Settings.MapaShrani
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' PlainText keeps only the text, without colour or font.
            RichTextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            ' True appends, so the log grows by one line per save; the source named is the shared
            ' path in OpenFileDialog1.
            My.Computer.FileSystem.WriteAllText(DatotekaLogfile, DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss") & " | " & OpenFileDialog1.FileName & " -> " & SaveFileDialog1.FileName & vbCrLf, True)
            My.Settings.MapaShrani = Path.GetDirectoryName(SaveFileDialog1.FileName)
            My.Settings.Save()
            ToolStripStatusLabel1.Text = "Datoteka shranjena >>> " & SaveFileDialog1.FileName
            ' The light background marks the box as saved; only the menu item is turned off, and
            ' the toolbar button stays on.
            RichTextBox1.BackColor = SystemColors.ControlLightLight
            ShraniToolStripMenuItem.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Rewrites the loaded file as a readable record under a fixed header. Each input line is split
    ''' at spaces. A word's first two characters are its code, and its last 17 characters (sign and
    ''' 16 digits) are its value, which is scaled, labelled or dropped by code. Section headers come
    ''' from code-41 words matched against the Koda settings. stopF41b, carried from line to line,
    ''' hides 81–83 coordinates inside station and setup sections.
    ''' </summary>
    Private Sub tsbConvert_Click(sender As Object, e As EventArgs) Handles tsbConvert.Click
        ' The graphics button stays off until tsbPointsOnly_Click runs again.
        ToolStripButton3.Enabled = False
        ToolStripStatusLabel1.Text = "Procesiranje..."
        RichTextBox1.Clear()
        RichTextBox1.BackColor = Color.LemonChiffon
        RichTextBox1.AppendText("TPS 1100 Zapisnik" & vbCrLf & "++++++++++++++++++++++" & vbCrLf)
        ' The progress scale is the line count from loading; Value advances by one per line below.
        ToolStripProgressBar1.Maximum = streamLines
        Dim reader As IO.StreamReader
        reader = New IO.StreamReader(OpenFileDialog1.FileName)
        Dim iRowCount As Integer = 0    'Vrstica v zapisniku instrumenta
        Dim stopF41b As Boolean = False 'Stop F41
        Dim kodaF41v As String = ""
        Dim stolpci As String = ""
        ' Separator from the settings: 0 gives a space and 1 a tab; any other value gives an empty
        ' separator, so values run together.
        If My.Settings.Stolpci = 0 Then
            stolpci = " "
        ElseIf My.Settings.Stolpci = 1 Then
            stolpci = vbTab
        End If
        Do While Not reader.EndOfStream
            ' Words are space-separated; the first word may start with "*", which is removed so
            ' its code reads as the first two characters.
            Dim tmpp() As String = reader.ReadLine.Split(" ")
            tmpp(0) = Replace(tmpp(0), "*", "")
            ToolStripProgressBar1.Value = iRowCount 'vrstica
            ' A second word starting with 25 marks a station line: the header is written before
            ' that line's values, and stopF41b hides 81–83 words from here on.
            If Strings.Left(tmpp(1), 2) = "25" Then
                'Instrument height CODE 25
                RichTextBox1.AppendText(vbCrLf & "Station:" & vbCrLf & "****************" & vbCrLf)
                RichTextBox1.AppendText("PtID" & stolpci & "HzCor" & stolpci & "StnE" & stolpci & "StnN" & stolpci & "StnH" & stolpci & "RefHt" & stolpci & "InstHt" & vbCrLf)
                stopF41b = True
            End If
            ' The header for an 84 station line lacks the HzCor column that the 25 header has.
            If Strings.Left(tmpp(1), 2) = "84" Then
                'Instrument height CODE 84
                RichTextBox1.AppendText(vbCrLf & "Station:" & vbCrLf & "****************" & vbCrLf)
                RichTextBox1.AppendText("PtID" & stolpci & "StnE" & stolpci & "StnN" & stolpci & "StnH" & stolpci & "RefHt" & stolpci & "InstHt" & vbCrLf)
                stopF41b = True
            End If
            ' Each non-empty word appends its translated value, so output columns follow the word
            ' order of the input line.
            For Each v In tmpp
                If v <> "" Then
                    Dim kodaVr As String = Strings.Left(v, 2)
                    ' For a 23-character word such as 81..00+0000000001234567, the last 17
                    ' characters are the sign and 16 digits. VB converts that text to a number in
                    ' the divisions below: +0000000001234567 / 1000 = 1234.567.
                    Dim vrednostVr As String = Strings.Right(v, 17)

                    ' For a point id, Right 16 drops the sign and leading zeros are trimmed, so
                    ' 0000000000000P12 becomes P12 and an all-zero id becomes empty. It carries no
                    ' separator, so it starts the output row.
                    If kodaVr = "11" Then
                        'point id
                        vrednostVr = Strings.Right(vrednostVr, 16).TrimStart("0")
                    ElseIf kodaVr = "19" Then
                        'datetime
                        vrednostVr = stolpci & "DateTime= " & Strings.Right(vrednostVr, 8)
                    ElseIf kodaVr = "21" Then
                        'Hz
                        Dim tmpd As Double = vrednostVr / 100000
                        ' Codes 21, 22 and 25 are divided by 100000 and shown to four decimals:
                        ' +0000000012345678 gives 123.45678, shown as 123.4568.
                        vrednostVr = stolpci & Format(tmpd, "0.0000")
                    ElseIf kodaVr = "22" Then
                        'Hz
                        Dim tmpd As Double = vrednostVr / 100000
                        vrednostVr = stolpci & Format(tmpd, "0.0000")
                    ElseIf kodaVr = "25" Then
                        'Hz
                        Dim tmpd As Double = vrednostVr / 100000
                        vrednostVr = stolpci & Format(tmpd, "0.0000")
                    ElseIf kodaVr = "31" Then
                        ' Codes 31 to 33 are divided by 1000 and shown to three decimals:
                        ' +0000000000012345 gives 12.345.
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "32" Then
                        'v Ang > DIST
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "33" Then
                        'D
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "34" Then
                        'N
                        Dim tmpd As Double = vrednostVr / 1000
                        ' Codes 34 and 35 use the same scaling but carry the labels Station= and
                        ' Offset=.
                        vrednostVr = stolpci & "Station= " & Format(tmpd, "0.000")
                    ElseIf kodaVr = "35" Then
                        'E
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & "Offset= " & Format(tmpd, "0.000")
                    ElseIf kodaVr = "41" Then
                        'F41
                        kodaF41v = Strings.Right(vrednostVr, 16).TrimStart("0")
                        ' Headers are chosen only when KodeUporabnik is "Da". Otherwise, and when
                        ' the code matches no setting, the raw 17-character value of the 41 word
                        ' is written unchanged. kodaF41v is set either way, so the 71 and 72
                        ' handling below follows it.
                        If My.Settings.KodeUporabnik = "Da" Then
                            ' Separate Ifs, not ElseIf: if two settings hold the same code, the
                            ' later block sets both the header and stopF41b. Codes compare as text
                            ' with leading zeros trimmed, so 0000000000000007 matches the setting
                            ' 7 but not 07.
                            If kodaF41v = My.Settings.KodaQuickSet Then
                                'Quick Set
                                vrednostVr = vbCrLf & "Setup: Quick Set" & vbCrLf & "======================" & vbCrLf & "Hz" & stolpci & "V" & stolpci & "SD"
                                ' Setup sections set stopF41b, so their 81–83 words are dropped;
                                ' the measurement, import and info sections below clear it.
                                stopF41b = True
                            End If
                            If kodaF41v = My.Settings.KodaSetAzi Then
                                'Set Azimuth
                                vrednostVr = vbCrLf & "Setup: Set Hz" & vbCrLf & "======================" & vbCrLf & "PtID" & stolpci & "HZ" & stolpci & "V" & stolpci & "SD" & stolpci & "HD" & stolpci & "RefHt" & stolpci & "PrCons" & stolpci & "HtDif" & stolpci & "PtCode"
                                stopF41b = True
                            End If
                            If kodaF41v = My.Settings.KodaResection Then
                                'Resection
                                vrednostVr = vbCrLf & "Setup: Resection" & vbCrLf & "======================" & vbCrLf & "PtID" & stolpci & "HZ" & stolpci & "V" & stolpci & "SD" & stolpci & "HD" & stolpci & "RefHt" & stolpci & "PrCons" & stolpci & "HtDif" & stolpci & "PtCode"
                                stopF41b = True
                            End If
                            If kodaF41v = My.Settings.KodaFreeStation Then
                                'Free Station
                                vrednostVr = vbCrLf & "Setup: Free Station" & vbCrLf & "======================" & vbCrLf & "PtID" & stolpci & "HZ" & stolpci & "V" & stolpci & "SD" & stolpci & "HD" & stolpci & "RefHt" & stolpci & "PrCons" & stolpci & "HtDif" & stolpci & "PtCode"
                                stopF41b = True
                            End If
                            If kodaF41v = My.Settings.KodaOriHtTrans Then
                                'Orientacija & Ht Trans
                                vrednostVr = vbCrLf & "Setup: Orientation & Ht. transfer" & vbCrLf & "======================" & vbCrLf & "PtID" & stolpci & "HZ" & stolpci & "V" & stolpci & "SD" & stolpci & "HD" & stolpci & "RefHt" & stolpci & "PrCons" & stolpci & "HtDif" & stolpci & "PtCode"
                                stopF41b = True
                            End If
                            If kodaF41v = My.Settings.KodaMeasOri Then
                                'Meritev Orientacije
                                vrednostVr = vbCrLf & "Merjeno (Orientacije)" & vbCrLf & "----------------------" & vbCrLf & "PtID" & stolpci & "Azi" & stolpci & "V" & stolpci & "SD" & stolpci & "HD" & stolpci & "RefHt" & stolpci & "PrCons" & stolpci & "HtDif" & stolpci & "E" & stolpci & "N" & stolpci & "H" & stolpci & "PtCode"
                                stopF41b = False
                            End If
                            If kodaF41v = My.Settings.KodaMeas Then
                                'Meritev
                                vrednostVr = vbCrLf & "Merjeno" & vbCrLf & "----------------------" & vbCrLf & "PtID" & stolpci & "Azi" & stolpci & "V" & stolpci & "SD" & stolpci & "HD" & stolpci & "RefHt" & stolpci & "PrCons" & stolpci & "HtDif" & stolpci & "E" & stolpci & "N" & stolpci & "H" & stolpci & "PtCode"
                                stopF41b = False
                            End If
                            If kodaF41v = My.Settings.KodaUserImport Then
                                'Uvoz točke Uporabnika
                                vrednostVr = vbCrLf & "Uvoz/Vnos-Uporabnika" & vbCrLf & "----------------------" & vbCrLf & "PtID" & stolpci & "E" & stolpci & "N" & stolpci & "H"
                                stopF41b = False
                            End If
                            If kodaF41v = My.Settings.KodaStojisce Then
                                'Stojišče
                                vrednostVr = vbCrLf & "Stojišče (Info)" & vbCrLf & "----------------------" & vbCrLf & "StID" & stolpci & "InstHt" & vbCrLf
                                stopF41b = False
                            End If
                            If kodaF41v = My.Settings.KodaStojisceInfo Then
                                'Info Stojišče - temperature, pressure
                                vrednostVr = vbCrLf & "Temperatura (°C) /Pritisk (mbar)" & vbCrLf & "----------------------" & vbCrLf
                                stopF41b = False
                            End If
                            If kodaF41v = My.Settings.KodaStojisceOri Then
                                'Info Orientacija
                                vrednostVr = vbCrLf & "Orientacija (Info)" & vbCrLf & "----------------------" & vbCrLf & "OrID" & stolpci & "Hz" & vbCrLf
                                stopF41b = False
                            End If
                            ' STA_OFFS is a fixed code, not a setting.
                            If kodaF41v = "STA_OFFS" Then
                                vrednostVr = "Offsets:" & vbCrLf
                                stopF41b = False
                            End If
                        End If
                    ElseIf kodaVr = "42" Then
                        'info 1
                        vrednostVr = stolpci & "Info1= " & Strings.Right(vrednostVr, 16).TrimStart("0")
                    ElseIf kodaVr = "43" Then
                        'Info 2
                        vrednostVr = stolpci & "Info2= " & Strings.Right(vrednostVr, 16).TrimStart("0")
                    ElseIf kodaVr = "44" Then
                        'Info 3
                        vrednostVr = stolpci & "Info3= " & Strings.Right(vrednostVr, 16).TrimStart("0")
                    ElseIf kodaVr = "45" Then
                        'Info 4
                        vrednostVr = stolpci & "Info4= " & Strings.Right(vrednostVr, 16).TrimStart("0")
                    ElseIf kodaVr = "47" Then
                        'Info 6
                        vrednostVr = stolpci & "Info6= " & Strings.Right(vrednostVr, 16).TrimStart("0")
                    ElseIf kodaVr = "58" Then
                        'Target Height
                        Dim tmpd As Double = vrednostVr / 10000
                        ' Code 58 is divided by 10000 and shown to four decimals:
                        ' +0000000000015000 gives 1.5000.
                        vrednostVr = stolpci & Format(tmpd, "0.0000")
                    ElseIf kodaVr = "71" Then
                        'Kodna Beseda stojišča
                        'v tmp1 se nahaja podatek
                        Dim tmp1 As String = Strings.Right(vrednostVr, 16).TrimStart("0")
                        'v datoteki se poišče Koda Stojišče ID,
                        'izpiše pa se tmp1 (ime stojišča Pxxx)
                        If kodaF41v = My.Settings.KodaStojisce Then vrednostVr = tmp1
                        ' The 71 text replaces the value only in the three station sections. In
                        ' other sections the raw 17-character value stays, and an all-zero field
                        ' becomes empty in every section.
                        If kodaF41v = My.Settings.KodaStojisceInfo Then vrednostVr = tmp1
                        If kodaF41v = My.Settings.KodaStojisceOri Then vrednostVr = tmp1
                        If tmp1 = "" Then vrednostVr = ""
                    ElseIf kodaVr = "72" Then
                        Dim tmp2 As String
                        ' The string is compared as a number, so an all-zero field gives "0"
                        ' rather than an empty text, which the divisions below could not convert.
                        If vrednostVr = 0 Then tmp2 = 0 Else tmp2 = Strings.Right(vrednostVr, 16).TrimStart("0")
                        'v datoteki se poišče Koda Stojišče ID,
                        'izpiše pa se tmp2 (višina instrumenta)
                        If kodaF41v = My.Settings.KodaStojisce Then
                            ' Station section: divided by 1000 to three decimals, so 1550 gives
                            ' 1.550.
                            Dim tmp2d As Double = tmp2 / 1000
                            vrednostVr = stolpci & Format(tmp2d, "0.000")
                        End If
                        If kodaF41v = My.Settings.KodaStojisceInfo Then
                            ' Info section: the trimmed digits are written unscaled.
                            vrednostVr = stolpci & tmp2
                        End If
                        If kodaF41v = My.Settings.KodaStojisceOri Then
                            ' Orientation section: divided by 100000 to four decimals, so 12345678
                            ' gives 123.4568. In any other section the raw value stays.
                            Dim tmp2d As Double = tmp2 / 100000
                            vrednostVr = stolpci & Format(tmp2d, "0.0000")
                        End If
                    ElseIf kodaVr = "79" Then
                        ' Code 79 is written as trimmed text; all zeros write nothing.
                        Dim tmp3 As String = Strings.Right(vrednostVr, 16).TrimStart("0")    'Probe Radius
                        If tmp3 = "" Then
                            vrednostVr = ""
                        Else
                            vrednostVr = stolpci & tmp3
                        End If
                    ElseIf kodaVr = "81" And stopF41b = False Then
                        ' Words 81–83 are converted only outside station and setup sections;
                        ' otherwise they fall through to the final Else and are dropped.
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "82" And stopF41b = False Then
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "83" And stopF41b = False Then
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "84" Then
                        ' Words 84–88 are always divided by 1000 to three decimals, station lines
                        ' included.
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "85" Then
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "86" Then
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "87" Then
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "88" Then
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = stolpci & Format(tmpd, "0.000")
                    ElseIf kodaVr = "18" Then
                        ' Code 18 is divided by 1000000 and shown to two decimals.
                        Dim tmpd As Double = vrednostVr / 1000000
                        vrednostVr = stolpci & "Year.Sec= " & Format(tmpd, "0.00")
                    Else
                        ' Unknown codes write nothing.
                        vrednostVr = ""
                    End If
                    ' Format uses the current culture's decimal separator; with "Pika" commas are
                    ' turned into dots, except in the point id.
                    If My.Settings.DecimalnoLocilo = "Pika" Then
                        If kodaVr <> "11" Then
                            ' The replacement also reaches Info texts, so commas in the values of
                            ' codes 42–47 turn into dots too.
                            vrednostVr = vrednostVr.Replace(",", ".")
                        End If
                    End If
                    RichTextBox1.AppendText(vrednostVr)
                End If
            Next
            ' One output line per input line, even when all of its words were dropped.
            RichTextBox1.AppendText(vbCrLf)
            iRowCount += 1
        Loop
        reader.Close()
        ' Shows the lines read against the count from loading.
        ToolStripStatusLabel1.Text = "Prebrano: " & iRowCount.ToString & "/" & ToolStripProgressBar1.Maximum.ToString & " vrstic"
        SaveFileDialog1.Filter = "Zapisnik meritve|*.mer|Text file|*.txt|All files|*.*"
        tsbSaveAs.Enabled = True
        ShraniToolStripMenuItem.Enabled = True
        tsbSaveAs.Text = "Shrani Zapisnik"
    End Sub

    ''' <summary>
    ''' Lists stations and points, one row each: id, optional 71 text, coordinates, height and a tag
    ''' STA, MEAS, REF or ORI. iStation carries the section from line to line: 1 station, 2 measure,
    ''' 3 user import, 4 measured orientation, 0 anything else. Along the way it fills the shared
    ''' extents and scale factor, and at the end it turns on the graphics button.
    ''' </summary>
    Private Sub tsbPointsOnly_Click(sender As Object, e As EventArgs) Handles tsbPointsOnly.Click
        'Points and Stations

        Dim stolpci As String = ""
        ' 0 gives a space, 1 a tab, any other value an empty separator, as in tsbConvert_Click.
        If My.Settings.Stolpci = 0 Then
            stolpci = " "
        ElseIf My.Settings.Stolpci = 1 Then
            stolpci = vbTab
        End If

        RichTextBox1.Clear()
        RichTextBox1.BackColor = Color.PaleTurquoise
        ' The extents start afresh with each listing; NaN stands for "not set yet", as 0 is a real
        ' coordinate.
        kooEMin = Double.NaN
        kooEMax = Double.NaN
        kooNMin = Double.NaN
        kooNMax = Double.NaN
        Dim iStation As Integer = 0
        Dim iF41 As Integer = 0
        Dim reader As IO.StreamReader
        reader = New IO.StreamReader(OpenFileDialog1.FileName)
        Dim REndline As Integer = 0
        Dim EndLineGo As Integer = 0
        Do While Not reader.EndOfStream
            Dim tmpp() As String = reader.ReadLine.Split(" ")
            tmpp(0) = Replace(tmpp(0), "*", "")
            ' A line whose first word is a 41 word doesn't end a row, so anything it adds joins
            ' the next line's row.
            If Strings.Left(tmpp(0), 2) = "41" Then
                iF41 = 1
            Else
                iF41 = 0
            End If
            ' The progress bar first shows the point count, then the line count at the end of the
            ' loop.
            ToolStripProgressBar1.Value = REndline  'vrstica
            ' Station mode is set before the words are read, so the same line's 84–86 words count
            ' as station values.
            If Strings.Left(tmpp(1), 2) = "25" Or Strings.Left(tmpp(1), 2) = "84" Then
                'Instrument height CODE 25 ali OCT 84
                iStation = 1
            End If
            For Each v In tmpp
                If v <> "" Then
                    Dim kodaVr As String = Strings.Left(v, 2)
                    Dim vrednostVr As String = Strings.Right(v, 17)
                    ' Codes other than measure, import and measured orientation switch listing off
                    ' until the next 41 word or station line.
                    If kodaVr = "41" Then
                        Dim tmp1 As String = Strings.Right(vrednostVr, 16).TrimStart("0")
                        If tmp1 = My.Settings.KodaMeas Then
                            iStation = 2
                        ElseIf tmp1 = My.Settings.KodaUserImport Then
                            iStation = 3
                        ElseIf tmp1 = My.Settings.KodaMeasOri Then
                            iStation = 4
                        Else
                            iStation = 0
                        End If
                    End If
                    ' The 71 text follows the separator; empty text adds nothing.
                    If kodaVr = "71" And iStation >= 1 Then
                        'v tmp1 se nahaja podatek
                        Dim tmp1 As String = Strings.Right(vrednostVr, 16).TrimStart("0")
                        If tmp1 = "" Then
                            'Ne dodaj nič
                        Else
                            RichTextBox1.AppendText(stolpci & tmp1)
                        End If

                    End If
                    ' The id starts the row without a separator; REndline counts ids and is the
                    ' point total in the status bar.
                    If kodaVr = "11" And iStation >= 1 Then
                        'point id
                        vrednostVr = Strings.Right(vrednostVr, 16).TrimStart("0")
                        RichTextBox1.AppendText(vrednostVr)
                        REndline += 1
                    ElseIf kodaVr = "81" And iStation >= 2 Then
                        'E
                        Dim tmpd As Double = vrednostVr / 1000
                        ' E from word 81 is listed in modes 2 to 4 and widens the E extent:
                        ' 1234567 gives 1234.567.
                        vrednostVr = Format(tmpd, "0.000")
                        If My.Settings.DecimalnoLocilo = "Pika" Then
                            vrednostVr = vrednostVr.Replace(",", ".")
                        End If
                        'koo min/max
                        If Double.IsNaN(kooEMax) Then
                            kooEMax = tmpd
                        ElseIf kooEMax < tmpd Then
                            kooEMax = tmpd
                        End If
                        If Double.IsNaN(kooEMin) Then
                            kooEMin = tmpd
                        ElseIf kooEMin > tmpd Then
                            kooEMin = tmpd
                        End If
                        RichTextBox1.AppendText(stolpci & vrednostVr)
                    ElseIf kodaVr = "82" And iStation >= 2 Then
                        Dim tmpd As Double = vrednostVr / 1000
                        ' N from word 82 widens the N extent the same way as E above.
                        vrednostVr = Format(tmpd, "0.000")
                        If My.Settings.DecimalnoLocilo = "Pika" Then
                            vrednostVr = vrednostVr.Replace(",", ".")
                        End If
                        'N
                        'koo min/max
                        If Double.IsNaN(kooNMax) Then
                            kooNMax = tmpd
                        ElseIf kooNMax < tmpd Then
                            kooNMax = tmpd
                        End If
                        If Double.IsNaN(kooNMin) Then
                            kooNMin = tmpd
                        ElseIf kooNMin > tmpd Then
                            kooNMin = tmpd
                        End If
                        RichTextBox1.AppendText(stolpci & vrednostVr)
                    ElseIf kodaVr = "83" And iStation >= 2 Then
                        'H - Orientacija
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = Format(tmpd, "0.000")
                        If My.Settings.DecimalnoLocilo = "Pika" Then
                            vrednostVr = vrednostVr.Replace(",", ".")
                        End If
                        ' The height from word 83 closes the row with the section's tag: 2 MEAS, 3
                        ' REF, 4 ORI.
                        If iStation = 2 Then
                            RichTextBox1.AppendText(stolpci & vrednostVr & stolpci & "MEAS")
                        ElseIf iStation = 3 Then
                            RichTextBox1.AppendText(stolpci & vrednostVr & stolpci & "REF")
                        ElseIf iStation = 4 Then
                            RichTextBox1.AppendText(stolpci & vrednostVr & stolpci & "ORI")
                        End If
                    ElseIf kodaVr = "84" And iStation = 1 Then
                        Dim tmpd As Double = vrednostVr / 1000
                        ' Station coordinates come from 84 (E) and 85 (N) in mode 1 and widen the
                        ' same extents as the points.
                        vrednostVr = Format(tmpd, "0.000")
                        If My.Settings.DecimalnoLocilo = "Pika" Then
                            vrednostVr = vrednostVr.Replace(",", ".")
                        End If
                        'koo min/max
                        If Double.IsNaN(kooEMax) Then
                            kooEMax = tmpd
                        ElseIf kooEMax < tmpd Then
                            kooEMax = tmpd
                        End If
                        If Double.IsNaN(kooEMin) Then
                            kooEMin = tmpd
                        ElseIf kooEMin > tmpd Then
                            kooEMin = tmpd
                        End If
                        RichTextBox1.AppendText(stolpci & vrednostVr)
                    ElseIf kodaVr = "85" And iStation = 1 Then
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = Format(tmpd, "0.000")
                        If My.Settings.DecimalnoLocilo = "Pika" Then
                            vrednostVr = vrednostVr.Replace(",", ".")
                        End If
                        'N
                        'koo min/max
                        If Double.IsNaN(kooNMax) Then
                            kooNMax = tmpd
                        ElseIf kooNMax < tmpd Then
                            kooNMax = tmpd
                        End If
                        If Double.IsNaN(kooNMin) Then
                            kooNMin = tmpd
                        ElseIf kooNMin > tmpd Then
                            kooNMin = tmpd
                        End If
                        RichTextBox1.AppendText(stolpci & vrednostVr)
                    ElseIf kodaVr = "86" And iStation = 1 Then
                        'H
                        Dim tmpd As Double = vrednostVr / 1000
                        vrednostVr = Format(tmpd, "0.000")
                        If My.Settings.DecimalnoLocilo = "Pika" Then
                            vrednostVr = vrednostVr.Replace(",", ".")
                        End If
                        ' The station height from word 86 closes the row with the tag STA.
                        RichTextBox1.AppendText(stolpci & vrednostVr & stolpci & "STA")
                    Else
                        vrednostVr = ""
                    End If
                End If
            Next
            ' A row ends only after a non-41 line inside some section; lines outside any section
            ' add nothing.
            If iF41 = 0 And iStation >= 1 Then
                RichTextBox1.AppendText(vbCrLf)
            End If
            EndLineGo += 1
            ' Value counts every line read and must stay within the streamLines maximum set at
            ' loading.
            ToolStripProgressBar1.Value = EndLineGo
        Loop
        ' Span per axis; with no coordinates the NaN extents make the spans NaN.
        kooEdelta = kooEMax - kooEMin
        kooNdelta = kooNMax - kooNMin
        ' The larger span sets the factor so that span maps to 1000. Equal spans or NaN take the N
        ' branch. With a single point both spans are 0 and Double division gives positive
        ' infinity.
        If kooEdelta > kooNdelta Then
            kooFaktor = 1000 / kooEdelta
        Else
            kooFaktor = 1000 / kooNdelta
        End If
        ToolStripStatusLabel1.Text = "Prebrano točk: " & REndline.ToString
        SaveFileDialog1.Filter = "KOO|*.koo|TXT|*.txt|All files|*.*"
        reader.Close()
        tsbSaveAs.Enabled = True
        ShraniToolStripMenuItem.Enabled = True
        tsbSaveAs.Text = "Shrani Točke"
        ' Only this listing turns the graphics button on; tsbConvert_Click,
        ' ToolStripButtonGeo_Click and several open handlers turn it off.
        ToolStripButton3.Enabled = True

    End Sub

    ''' <summary>
    ''' Builds a space-separated listing from the loaded file: station id and height, orientation id
    ''' and angle, temperature and pressure before measured orientations, and one line per measured
    ''' point. A "-1 0 0 0 0" line goes between setups and at the end. Only lines whose first word
    ''' is 41 or 11 add anything. setup is 1 after a measure or import section, and the next setup
    ''' record then writes one separator.
    ''' </summary>
    Private Sub ToolStripButtonGeo_Click(sender As Object, e As EventArgs) Handles ToolStripButtonGeo.Click
        ToolStripButton3.Enabled = False
        RichTextBox1.Clear()
        RichTextBox1.BackColor = Color.LightGray
        Dim setup As Integer = 0
        Dim kodaF41v As String = ""
        Dim reader As IO.StreamReader
        reader = New IO.StreamReader(OpenFileDialog1.FileName)
        Dim REndline As Integer = 0
        ' Defaults written before measured orientations when no info record came earlier; an info
        ' record replaces them.
        Dim WrZacetni As String = "20"
        Dim HrZacetna As String = "759.81"
        Do While Not reader.EndOfStream
            Dim tmpp() As String = reader.ReadLine.Split(" ")

            tmpp(0) = Replace(tmpp(0), "*", "")
            Dim obvTock As String = ""
            ' The section code is taken from the first word and trimmed of leading zeros, like the
            ' settings it is compared to.
            If Strings.Left(tmpp(0), 2) = "41" Then
                kodaF41v = Strings.Right(tmpp(0), 16).TrimStart("0")
                If kodaF41v = My.Settings.KodaStojisce Then
                    Dim tmp1 As String = Strings.Right(tmpp(1), 16).TrimStart("0") 'Stojišče ID
                    ' The third word keeps its sign, so TrimStart removes nothing and the whole
                    ' text converts: +0000000000001550 / 1000 gives 1.550 and a line such as "S1
                    ' 1.550".
                    Dim tmp2 As Double = Strings.Right(tmpp(2), 17).TrimStart("0") / 1000    'Višina instr.
                    obvTock = tmp1 & " " & Format(tmp2, "0.000") & vbCrLf
                    setup = 0
                End If
                If kodaF41v = My.Settings.KodaStojisceInfo Then
                    WrZacetni = Strings.Right(tmpp(1), 16).TrimStart("0") 'Initial Temperature (°C)
                    HrZacetna = Strings.Right(tmpp(2), 16).TrimStart("0") 'Initial Pressure (mbar)
                    ' The pressure text is multiplied by 0.750062 and rounded to two decimals:
                    ' 1000 gives 750.06.
                    HrZacetna = Format(HrZacetna * 0.750062, "0.00")
                    setup = 0
                End If
                If kodaF41v = My.Settings.KodaStojisceOri Then
                    Dim tmp1 As String = Strings.Right(tmpp(1), 16).TrimStart("0") 'Orientacija ID
                    ' The angle is divided by 100000 to four decimals, as in tsbConvert_Click.
                    Dim tmp2 As Double = Strings.Right(tmpp(2), 17).TrimStart("0") / 100000    'Kot Orientacije
                    obvTock = tmp1 & " " & Format(tmp2, "0.0000") & vbCrLf
                    setup = 0
                End If
                ' Import records write nothing themselves; they only arm the next setup separator.
                If kodaF41v = My.Settings.KodaUserImport Then
                    'Uvozi Uporabnikove koordinate točke
                    setup = 1
                End If
                If kodaF41v = My.Settings.KodaMeasOri Then
                    'MEAS Orientacija
                    obvTock = WrZacetni & " " & HrZacetna & vbCrLf
                    setup = 0
                End If
                If kodaF41v = My.Settings.KodaMeas Then
                    'MEASURE
                    obvTock = "0 0" & vbCrLf
                    setup = 1
                End If
                ' The separator is written only after a measure or import section and not on the
                ' first line. setup returns to 0, so repeated setup records give a single
                ' separator. The four setup codes below follow the same rule.
                If kodaF41v = My.Settings.KodaQuickSet And REndline > 0 And setup = 1 Then
                    'z F41 "Quick Set" se povečajo postavitve
                    'Izpiše se Slew (-1)
                    obvTock = "-1 0 0 0 0" & vbCrLf
                    setup = 0
                End If
                If kodaF41v = My.Settings.KodaSetAzi And REndline > 0 And setup = 1 Then
                    'z F41 "Set Hz" se glede na različico povečajo postavitve
                    'Izpiše se Slew (-1)
                    obvTock = "-1 0 0 0 0" & vbCrLf
                    setup = 0
                End If
                If kodaF41v = My.Settings.KodaResection And REndline > 0 And setup = 1 Then
                    'z Resection se povečajo postavitve
                    'Izpiše se Slew (-1)
                    obvTock = "-1 0 0 0 0" & vbCrLf
                    setup = 0
                End If
                If kodaF41v = My.Settings.KodaFreeStation And REndline > 0 And setup = 1 Then
                    'z Free Station se povečajo postavitve
                    'Izpiše se Slew (-1)
                    obvTock = "-1 0 0 0 0" & vbCrLf
                    setup = 0
                End If
                If kodaF41v = My.Settings.KodaOriHtTrans And REndline > 0 And setup = 1 Then
                    'z Ori-Ht-Trans se povečajo postavitve
                    'Izpiše se Slew (-1)
                    obvTock = "-1 0 0 0 0" & vbCrLf
                    setup = 0
                End If
            End If
            ' Point lines are read by fixed word positions that depend on the section, so each
            ' line needs as many words as its section reads, six for measure lines.
            If Strings.Left(tmpp(0), 2) = "11" Then
                If kodaF41v = My.Settings.KodaMeas Then
                    'ID je v tmpp(0)
                    Dim tmp1 As String = Strings.Right(tmpp(0), 16).TrimStart("0")
                    ' Angles are divided by 100000 to four decimals and distances by 1000 to
                    ' three: +0000000012345678 gives 123.4568. The fifth word (index 4) is
                    ' skipped.
                    Dim tmp2 As Double = Strings.Right(tmpp(1), 17) / 100000   'Kot Hz
                    Dim tmp3 As Double = Strings.Right(tmpp(2), 17) / 100000   'Kot V
                    Dim tmp4 As Double = Strings.Right(tmpp(3), 17) / 1000   'SD
                    Dim tmp5 As Double = Strings.Right(tmpp(5), 17) / 1000   'Reflector hight
                    ' No comma-to-dot step follows, so decimals here use the current culture's
                    ' separator.
                    obvTock = tmp1 & " " & Format(tmp2, "0.0000") & " " & Format(tmp3, "0.0000") & " " & Format(tmp4, "0.000") & " " & Format(tmp5, "0.000") & vbCrLf
                End If
                If kodaF41v = My.Settings.KodaMeasOri Then
                    ' Measured orientations write only the id and the horizontal angle.
                    Dim tmp1 As String = Strings.Right(tmpp(0), 16).TrimStart("0")
                    Dim tmp2 As Double = Strings.Right(tmpp(1), 17) / 100000   'Kot Hz-ORI
                    obvTock = tmp1 & " " & Format(tmp2, "0.0000") & vbCrLf
                End If
                If kodaF41v = My.Settings.KodaQuickSet Then
                    ' Quick Set writes only lines whose second word is 84: the id and the fifth
                    ' word divided by 1000.
                    If Strings.Left(tmpp(1), 2) = "84" Then
                        Dim tmp1 As String = Strings.Right(tmpp(0), 16).TrimStart("0")
                        Dim tmp2 As Double = Strings.Right(tmpp(4), 17) / 1000   'Polmer-Orientacija
                        obvTock = tmp1 & " " & Format(tmp2, "0.000") & vbCrLf
                    End If
                End If
                If kodaF41v = My.Settings.KodaFreeStation Then
                    ' Free Station writes only lines whose second word is 25: the id and the
                    ' seventh word divided by 1000.
                    If Strings.Left(tmpp(1), 2) = "25" Then
                        Dim tmp1 As String = Strings.Right(tmpp(0), 16).TrimStart("0")
                        Dim tmp2 As Double = Strings.Right(tmpp(6), 17) / 1000   'Inst elevation
                        obvTock = tmp1 & " " & Format(tmp2, "0.000") & vbCrLf
                    End If
                End If
            End If
            ' obvTock stays empty for lines that match nothing, so they add no text; REndline
            ' counts every line.
            RichTextBox1.AppendText(obvTock)
            REndline += 1
            ToolStripProgressBar1.Value = REndline  'vrstica
        Loop
        ' The closing separator is always written, even for a file without setups.
        RichTextBox1.AppendText("-1 0 0 0 0" & vbCrLf)
        reader.Close()
        reader.Dispose()
        ToolStripStatusLabel1.Text = "Prebrano: " & REndline.ToString & "/" & ToolStripProgressBar1.Maximum.ToString & " vrstic"
        SaveFileDialog1.Filter = "GEO datoteka|*.GEO"
        SaveFileDialog1.FileName = Path.GetFileNameWithoutExtension(OpenFileDialogTocke.FileName)
        tsbSaveAs.Enabled = True
        ShraniToolStripMenuItem.Enabled = True
        tsbSaveAs.Text = "Shrani GEO"
    End Sub

    Private Sub InfoOAplikacijiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoOAplikacijiToolStripMenuItem.Click
        SplashScreen1.ShowDialog()
    End Sub

    Private Sub NavodilaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NavodilaToolStripMenuItem.Click
        ' Opens the bundled help page through the shell's default handler for .html.
        Process.Start(My.Application.Info.DirectoryPath & "\Doc\Home.html")
    End Sub

    Private Sub NastavitveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NastavitveToolStripMenuItem.Click
        ' Modal: Form1 waits until the settings dialog closes.
        FormNastavitve.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        UvoziGsiJob()
    End Sub

    Private Sub tsbOpenFile_Click(sender As Object, e As EventArgs) Handles tsbOpenFile.Click
        UvoziGsiJob()
        ' Unlike the ToolStripMenuItem4 handler, this one also turns the graphics button off.
        ToolStripButton3.Enabled = False
    End Sub

    Private Sub ButtonUrediDat_Click(sender As Object, e As EventArgs) Handles ButtonUrediDat.Click
        ' Modal: Form1 waits until Form2 closes.
        Form2.ShowDialog()
    End Sub

    Private Sub ToolStripButtonPripravi_Click(sender As Object, e As EventArgs) Handles ToolStripButtonPripravi.Click
        PripraviDatotekoGsi()
        ToolStripButton3.Enabled = False
    End Sub

    Private Sub tsbUvoziTocke_Click(sender As Object, e As EventArgs) Handles tsbUvoziTocke.Click
        PripraviDatotekoGsi()
        ToolStripButton3.Enabled = False
    End Sub

    Private Sub tsbSaveAs_Click(sender As Object, e As EventArgs) Handles tsbSaveAs.Click
        ShraniDatoteko()
    End Sub

    Private Sub ShraniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShraniToolStripMenuItem.Click
        ShraniDatoteko()
    End Sub
    ''' <summary>
    ''' Downloads version.txt from the address in PosodobitevNaslov into the working directory,
    ''' keeps its last line, deletes the file and compares that version with the running one.
    ''' </summary>
    Private Sub PosodobitevToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PosodobitevToolStripMenuItem.Click
        Dim aktVerzija As String = My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & "." & My.Application.Info.Version.Build.ToString & "." & My.Application.Info.Version.Revision.ToString
        Dim newVerzija As String = ""
        My.Computer.Network.DownloadFile(My.Settings.PosodobitevNaslov & "/raw/branch/main/version.txt", "version.txt")
        Dim reader As IO.StreamReader
        reader = New IO.StreamReader("version.txt")
        Do While Not reader.EndOfStream
            ' Each line overwrites the previous one, so the last line read is taken as the
            ' version.
            newVerzija = reader.ReadLine()
        Loop
        reader.Dispose()
        reader.Close()
        My.Computer.FileSystem.DeleteFile("version.txt")
        ' Versions are compared part by part, so 1.10 is newer than 1.9.
        Dim aktV As Version = New Version(aktVerzija)
        ' Version needs two to four dot-separated numbers; any other text makes the constructor
        ' throw.
        Dim newV As Version = New Version(newVerzija)
        Dim vDif As Integer = newV.CompareTo(aktV)
        ' A remote version that is equal or older only gets a message that there is no update.
        If vDif <= 0 Then
            Dim msgText = "Trenutna verzija: " & aktVerzija & vbCrLf & vbCrLf & "Ni posodobitev..."
            Dim caption = "Preverjanje posodobitev"
            Dim respond = MsgBoxStyle.OkOnly
            MsgBox(msgText, respond, caption)
        Else
            Dim msgText = "Trenutna verzija: " & aktVerzija & vbCrLf & "Nova verzija: " & newVerzija & vbCrLf & vbCrLf & "Odprem stran za prenos?"
            Dim caption = "Preverjanje posodobitev"
            Dim respond = MsgBoxStyle.YesNo
            If MsgBox(msgText, respond, caption) = vbYes Then
                ' Yes opens the releases page under the same address.
                Process.Start(My.Settings.PosodobitevNaslov & "/releases")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both the menu item and the toolbar button open FormGsiJobs without blocking, so Form1 stays
    ''' usable.
    ''' </summary>
    Private Sub ManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManagerToolStripMenuItem.Click, ToolStripButtonProjekti.Click
        FormGsiJobs.Show()

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click, ToolStripMenuItem2.Click
        ' The graphics button is turned off after the modal dialog closes, whatever the dialog
        ' did.
        DialogJobOdpri.ShowDialog()
        ToolStripButton3.Enabled = False
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        FormGrafika.Show()
    End Sub

    Private Sub IzhodToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzhodToolStripMenuItem.Click
        Me.Close()
        ' Exit also ends any forms opened with Show.
        Application.Exit()
    End Sub

    Private Sub tsbZacetek_Click(sender As Object, e As EventArgs) Handles tsbZacetek.Click
        ' Puts the caret at the first character.
        RichTextBox1.SelectionStart = 0
    End Sub

    Private Sub tsbPripravaFormat_Click(sender As Object, e As EventArgs) Handles tsbPripravaFormat.Click
        DialogPripravaKartice.ShowDialog()
    End Sub

    Private Sub tsbPripravaZav_Click(sender As Object, e As EventArgs) Handles tsbPripravaZav.Click
        DialogZavarovanje.ShowDialog()
    End Sub

    Private Sub tsbMapaZav_Click(sender As Object, e As EventArgs) Handles tsbMapaZav.Click
        ' Opens the Zavarovanja folder under the application folder in the shell.
        Process.Start(My.Application.Info.DirectoryPath & "\Zavarovanja")
    End Sub

    Private Sub tsbPodMer_Click(sender As Object, e As EventArgs) Handles tsbPodMer.Click
        ' Shown without blocking Form1.
        FormIzracunMeasure.Show()
    End Sub

    Private Sub tsbKartica_Click(sender As Object, e As EventArgs) Handles tsbKartica.Click
        DialogKartica.ShowDialog()
    End Sub

    Private Sub tsbHzCor_Click(sender As Object, e As EventArgs) Handles tsbHzCor.Click
        DialogIzracunHzCor.Show()
    End Sub
End Class
