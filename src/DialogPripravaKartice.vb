' Prepares a removable drive as a memory card. On load, the combo box is filled with removable
' drives that are ready. Selecting one shows its size, label and file system and enables both
' action buttons. The prepare button copies a fixed set of files from the "Virtualna Kartica"
' folder beside the program to the same relative paths on the drive, adds GSI and LOG folders, and
' then re-reads the drive figures. The format button passes the drive, file system and label shown
' on the form to the system format command. The combo text, a root such as "E:\", is what every
' path and command is built from.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class DialogPripravaKartice
    ''' <summary>
    ''' A card reader with no card has IsReady False and is left out. Items are DriveInfo objects,
    ''' so the combo text becomes the drive root name, for example "E:\".
    ''' </summary>
    Private Sub DialogPripravaKartice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim drives() As DriveInfo = DriveInfo.GetDrives() 'Pridobi lastnosti vseh pogonov
        For Each Drive As DriveInfo In drives 'Zanka prebere vse pogone na PC
            If Drive.DriveType = DriveType.Removable And Drive.IsReady Then
                ComboBox1.Items.Add(Drive) 'Pogon je dodan v ComboBox1 ce je pogon odstranljiv in dostopen
            End If
        Next

    End Sub


    ''' <summary>
    ''' Each destination is the combo text followed by a relative path, which relies on that text
    ''' ending in a backslash: "E:\" &amp; "CODE\TPS1100.crf" gives "E:\CODE\TPS1100.crf". Only the
    ''' listed files are copied.
    ''' </summary>
    Private Sub PripravaKartice()

        Dim MyProgramPath As String = My.Application.Info.DirectoryPath 'Pot do programa
        Dim MySelectedDrive As String = ComboBox1.Text 'Oznacen pogon na kateri naj se skopira virtualna kartica


        'CODE
        Dim MyVirtualCardTPSCode As String = MyProgramPath & "\Virtualna Kartica\CODE\TPS1100.crf"
        Dim MyDestinationTPSCode As String = MySelectedDrive & "CODE\TPS1100.crf"

        'GEOID
        Dim MyVirtualCardSlo1 As String = MyProgramPath & "\Virtualna Kartica\DATA\GPS\GEOID\SLO1.GEM"
        Dim MyDestinationSlo1 As String = MySelectedDrive & "DATA\GPS\GEOID\SLO1.GEM"

        Dim MyVirtualCardG2000 As String = MyProgramPath & "\Virtualna Kartica\DATA\GPS\GEOID\SLOG2000.GEM"
        Dim MyDestinationG2000 As String = MySelectedDrive & "DATA\GPS\GEOID\SLOG2000.GEM"

        Dim MyVirtualCardV2016 As String = MyProgramPath & "\Virtualna Kartica\DATA\GPS\GEOID\SLOV2016.GEM"
        Dim MyDestinationV2016 As String = MySelectedDrive & "DATA\GPS\GEOID\SLOV2016.GEM"

        'NASTAVITVE
        Dim MyVirtualCardBB As String = MyProgramPath & "\Virtualna Kartica\TPS\CONF\1102_BB.PAR"
        Dim MyDestinationBB As String = MySelectedDrive & "TPS\CONF\1102_BB.PAR"

        Dim MyVirtualCardGPS_GSI As String = MyProgramPath & "\Virtualna Kartica\CONVERT\GPS-GSI.FRT"
        Dim MyDestinationGPS_GSI As String = MySelectedDrive & "CONVERT\GPS-GSI.FRT"

        Dim MyVirtualCardGPS_KOO As String = MyProgramPath & "\Virtualna Kartica\CONVERT\GPS-KOO.FRT"
        Dim MyDestinationGPS_KOO As String = MySelectedDrive & "CONVERT\GPS-KOO.FRT"

        Dim MyVirtualCardPorocilo As String = MyProgramPath & "\Virtualna Kartica\CONVERT\POROCILO.FRT"
        Dim MyDestinationPorocilo As String = MySelectedDrive & "CONVERT\POROCILO.FRT"

        'COPY
        If My.Computer.FileSystem.FileExists(MyVirtualCardTPSCode) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardTPSCode, MyDestinationTPSCode, True)

        End If

        If My.Computer.FileSystem.FileExists(MyVirtualCardSlo1) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardSlo1, MyDestinationSlo1, True)

        End If

        If My.Computer.FileSystem.FileExists(MyVirtualCardG2000) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardG2000, MyDestinationG2000, True)

        End If

        If My.Computer.FileSystem.FileExists(MyVirtualCardV2016) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardV2016, MyDestinationV2016, True)

        End If

        If My.Computer.FileSystem.FileExists(MyVirtualCardBB) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardBB, MyDestinationBB, True)

        End If

        If My.Computer.FileSystem.FileExists(MyVirtualCardGPS_GSI) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardGPS_GSI, MyDestinationGPS_GSI, True)

        End If

        If My.Computer.FileSystem.FileExists(MyVirtualCardGPS_KOO) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardGPS_KOO, MyDestinationGPS_KOO, True)

        End If

        If My.Computer.FileSystem.FileExists(MyVirtualCardPorocilo) Then

            My.Computer.FileSystem.CopyFile(MyVirtualCardPorocilo, MyDestinationPorocilo, True)

        End If

        ' The GSI and LOG folders are created empty only when absent, so anything already in them
        ' is kept.
        If My.Computer.FileSystem.DirectoryExists(MySelectedDrive & "GSI") = False Then

            My.Computer.FileSystem.CreateDirectory(MySelectedDrive & "GSI")

        End If

        If My.Computer.FileSystem.DirectoryExists(MySelectedDrive & "LOG") = False Then

            My.Computer.FileSystem.CreateDirectory(MySelectedDrive & "LOG")

        End If

    End Sub

    ''' <summary>
    ''' MyDrive drops the backslash ("E:\" becomes "E:") for the message only. MySelectedCard keeps
    ''' the full root so that Process.Start can open it as a folder.
    ''' </summary>
    Private Sub Button_Pripravi_Click(sender As Object, e As EventArgs) Handles Button_Pripravi.Click 'Priprava Kartice (Samo ce je ze formatirana)

        Dim MySelectedCard As String = ComboBox1.Text
        Dim MyDrive As String = ComboBox1.Text.Replace("\", "")
        Dim MyDriveName As String = TextBoxPogonIme.Text

        If MsgBox("Priprava pogona: " & MyDrive & " [" & MyDriveName & "]" & vbNewLine & vbNewLine &
                  "Na kartico bodo naloženi podatki za TPS110x in GPS500." & vbNewLine & "Nadaljujem?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Formatiranje kartice...") = MsgBoxResult.Yes Then

            PripravaKartice() 'Naloz vsebino na PC-Kartico

            If MsgBox("Kartica pripravljena... podatki naloženi." & vbNewLine & vbNewLine &
                  "- CODE: Kode za TPS1100" & vbNewLine &
                  "- CONVERT: Formati izvoza podatkov za GPS500" & vbNewLine &
                  "- DATA/GPS/GEOID: Geoidi za GPS500" & vbNewLine &
                  "- TPS/CONF: Nastavitve za TPS110x" & vbNewLine & vbNewLine &
                  "Odprem mapo kartice?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Priprava Kartice") = MsgBoxResult.Yes Then

                Process.Start(MySelectedCard) 'Odpri mapo kartice

            End If

        End If

        ' This runs whether or not the user confirmed. It repeats the figures from the selection
        ' handler so the labels and bar include space taken by the copied files.
        Dim drives() As DriveInfo = DriveInfo.GetDrives() 'Pridobi lastnosti vseh pogonov
        For Each Drive As DriveInfo In drives 'Zanka prebere vse pogone na PC
            If Drive.Name = ComboBox1.Text Then 'ComboBox (Ime, Izbran iz ponjujenega seznama)

                ' Format with "0" returns rounded decimal megabytes as a string, and the
                ' subtraction converts both strings to numbers at run time. Example: 2,000,000,000
                ' bytes total gives "2000", and 1,500,000,000 free gives "1500", so 500 MB is
                ' occupied.
                Dim MySize As Object = Format(Drive.TotalSize / 1000 / 1000, "0") 'Skupna velikost diska v MB
                Dim MyFreeSpace As Object = Format(Drive.AvailableFreeSpace / 1000 / 1000, "0") 'Prosta velikost diska v MB
                Dim MyOccupiedSpace As Object = MySize - MyFreeSpace 'Zasedenega prostora

                LabelSize.Text = MySize.ToString & "/" & MyFreeSpace.ToString & " MB" 'LabelSize
                TextBoxPogonIme.Text = Drive.VolumeLabel 'TextboxPogonIme
                LabelTip.Text = Drive.DriveFormat 'LabelTip

                ' Maximum is set before Value so the occupied figure falls inside the bar's range.
                ' For the example above, the bar shows 500 of 2000.
                ProgressBar1.Maximum = MySize '100%
                ProgressBar1.Value = MyOccupiedSpace 'Zasedenega prostora

            End If
        Next

    End Sub

    ''' <summary>
    ''' The file system and label come from LabelTip and TextBoxPogonIme, which the selection
    ''' handler fills but the user can edit, so the label typed in is the one used.
    ''' </summary>
    Private Sub Button_Format_Click(sender As Object, e As EventArgs) Handles Button_Format.Click

        Dim MyDrive As String = ComboBox1.Text.Replace("\", "") 'Pogon
        Dim MyFormat As String = LabelTip.Text 'Format
        Dim MyDriveName As String = TextBoxPogonIme.Text 'Vnesen ali prebran ime pogona iz Textbox1

        If MsgBox("Formatiranje pogona: " & MyDrive & " [" & MyDriveName & "]" & vbNewLine &
                  "Vsi podatki na pogonu bodo izbrisani!" & vbNewLine & "Nadaljujem?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Formatiranje kartice...") = MsgBoxResult.Yes Then

            ' Each pattern keeps only the listed characters. "E:" stays "E:", "FAT32" stays
            ' "FAT32", and a label "MY CARD" becomes "MYCARD" because the space is removed.
            Dim MySafeDrive As String = Regex.Replace(MyDrive, "[^A-Za-z:]", "")
            Dim MySafeFormat As String = Regex.Replace(MyFormat, "[^A-Za-z0-9]", "")
            Dim MySafeName As String = Regex.Replace(MyDriveName, "[^A-Za-z0-9_-]", "")
            ' Shell starts cmd without waiting, so the next line runs at once rather than after
            ' formatting finishes. The window opens with focus so the user can answer any prompt
            ' from format. /q requests a quick format.
            Shell("cmd /c format " & MySafeDrive & " /fs:" & MySafeFormat & " /v:" & MySafeName & " /q", AppWinStyle.NormalFocus) 'Shell Command (FORMAT C: : Ukaz v lupini ukaznega promta, ki formatira pogon)
            ProgressBar1.Value = 0 'Progress postavi na 0%

        Else

            ' Declining changes nothing on the drive.
            MsgBox("Postopek prekinjen.", MsgBoxStyle.Information) 'Sporocilo o prekljicu

        End If

    End Sub

    ''' <summary>
    ''' The match is on Drive.Name, a root such as "E:\", the same form the combo shows. Drives are
    ''' enumerated again, so the figures are current at the moment of selection.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        Dim drives() As DriveInfo = DriveInfo.GetDrives() 'Pridobi lastnosti vseh pogonov
        For Each Drive As DriveInfo In drives 'Zanka prebere vse pogone na PC
            If Drive.Name = ComboBox1.Text Then 'ComboBox (Ime, Izbran iz ponjujenega seznama)

                Dim MySize As Object = Format(Drive.TotalSize / 1000 / 1000, "0") 'Skupna velikost diska v MB
                Dim MyFreeSpace As Object = Format(Drive.AvailableFreeSpace / 1000 / 1000, "0") 'Prosta velikost diska v MB
                Dim MyOccupiedSpace As Object = MySize - MyFreeSpace 'Zasedenega prostora

                LabelSize.Text = MySize.ToString & "/" & MyFreeSpace.ToString & " MB" 'LabelSize
                TextBoxPogonIme.Text = Drive.VolumeLabel 'TextboxPogonIme
                LabelTip.Text = Drive.DriveFormat 'LabelTip

                ProgressBar1.Maximum = MySize '100%
                ProgressBar1.Value = MyOccupiedSpace 'Zasedenega prostora

            End If

        Next

        ' Both buttons are enabled only after a drive has been picked, since every path and
        ' command is built from the combo text.
        Button_Format.Enabled = True
        Button_Pripravi.Enabled = True

    End Sub

    ''' <summary>
    ''' Closes the dialog without touching the drive.
    ''' </summary>
    Private Sub Button_Zapri_Click(sender As Object, e As EventArgs) Handles Button_Zapri.Click
        Me.Close()
    End Sub
End Class
