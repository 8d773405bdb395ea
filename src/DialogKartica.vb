Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Public Class DialogKartica

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim projektMapa As String = My.Application.Info.DirectoryPath + "\" + My.Settings.ProjektMapa + "\"

        ' Pregled označenih Fileov v ListView
        Dim selectedItemsCollection As ListView.SelectedListViewItemCollection = ListViewGsiJob.SelectedItems
        Dim fileName As String = ""
        Dim filePath As String = ""

        ' selectedItem As ListViewItem
        For Each selectedItem As ListViewItem In selectedItemsCollection
            fileName = selectedItem.SubItems(0).Text
            filePath = selectedItem.SubItems(1).Text

            ' For example, "C:\App\" + "Projekt" + "\" + "JOB1.GSI"; an existing file of that name
            ' is overwritten.
            Dim ciljnaDatoteka As String = projektMapa + fileName
            ' TEST za OK_Button Click
            My.Computer.FileSystem.CopyFile(filePath, ciljnaDatoteka, True)
            Form1.datJob = ciljnaDatoteka
        Next
        ' MultiSelect is off, so at most one file is copied; with nothing selected nothing is
        ' copied and no job is loaded.
        If selectedItemsCollection.Count > 0 Then Form1.NaloziGsiJob()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogKartica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim drive As DriveInfo
        ' Nalaganje seznama izmenljivih pogonov, ki so pripravljeni
        For Each drive In DriveInfo.GetDrives
            If ((drive.DriveType = DriveType.Removable) And drive.IsReady) Then
                ' The combo box shows each drive by its name, such as "E:\", and the GSI folder
                ' path is built from that text, giving "E:\GSI".
                cbPgon.Items.Add(drive)
            End If
        Next

    End Sub

    Private Sub cbPgon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPgon.SelectedIndexChanged
        Dim datumZapisa As Date

        ' Branje datotek v Jobu
        Dim pathGsiJob As String = cbPgon.Text + "GSI"
        Dim i As Integer
        ListViewGsiJob.Clear()
        ' Preveri obstoj direktorija GSI na pogonu
        If My.Computer.FileSystem.DirectoryExists(pathGsiJob) Then
            i = 0
            ' Prenos seznama vseh datotek v direktoriju GSI brez podimenikov
            For Each tabestr As String In My.Computer.FileSystem.GetFiles(pathGsiJob, FileIO.SearchOption.SearchTopLevelOnly, "*.GSI")

                'Pridobitev datuma datoteke 
                datumZapisa = My.Computer.FileSystem.GetFileInfo(tabestr).LastWriteTime
                ' The item text is the file name and sub-item 1 holds the full path, which the
                ' selection and import handlers read back.
                ListViewGsiJob.Items.Add(Path.GetFileName(tabestr), 1).SubItems.Add(System.IO.Path.GetFullPath(tabestr))
                ' The list was cleared above, so i always equals the index of the item just added.
                ListViewGsiJob.Items.Item(i).ToolTipText = datumZapisa.ToString
                i = i + 1
            Next tabestr
        End If

    End Sub

    Private Sub ListViewGsiJob_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewGsiJob.SelectedIndexChanged
        ' Branje Datuma datoteke za prikaz
        ' Pregled označenih Fileov v ListView
        Dim selectedItemsCollection As ListView.SelectedListViewItemCollection = ListViewGsiJob.SelectedItems
        Dim filePath As String = ""
        Dim DatFile As String = ""

        ' selectedItem As ListViewItem
        For Each selectedItem As ListViewItem In selectedItemsCollection
            filePath = selectedItem.SubItems(1).Text
            DatFile = My.Computer.FileSystem.GetFileInfo(filePath).LastWriteTime
        Next
        ' This event also fires when the selection is cleared, leaving both values empty.
        Label3.Text = "Datum zapisa: " + DatFile
        Label4.Text = "Datoteka: " + filePath
    End Sub

End Class
