''' <summary>
''' Lets the user pick a GSI job file from the project folder named in settings and hand it to the
''' main form. Load fills the list with each top-level .GSI file, with the file name as the item
''' text and the full path as its subitem. Selecting an item stores those two values and the file's
''' last write time, and shows them in labels. OK or a double-click passes the stored path to Form1
''' and closes, while the import button asks Form1 to import instead.
''' </summary>
Public Class DialogJobOdpri
    Dim mapa As String
    Dim datime As String
    Dim datmapa As String
    Dim datdatum As String

    Private Sub DialogJobOdpri_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mapa = My.Settings.ProjektMapa
        ' The folder setting is joined to the application directory with a backslash, so "Jobs"
        ' under C:\App gives C:\App\Jobs.
        Dim ProjPath = My.Application.Info.DirectoryPath + "\" + mapa
        Dim myFiles As System.Collections.ObjectModel.ReadOnlyCollection(Of String) =
            My.Computer.FileSystem.GetFiles(
                ProjPath,
                FileIO.SearchOption.SearchTopLevelOnly, "*.GSI")
        Dim i As Integer = 0 ' counter
        ListView1.Clear()
        For Each foundFile As String In myFiles
            ListView1.Items.Add(System.IO.Path.GetFileName(foundFile)).SubItems.Add(System.IO.Path.GetFullPath(foundFile))
            ' Clear emptied the list first, so i always indexes the item just added.
            ListView1.Items(i).ImageIndex = 0
            i += 1 ' increment counter
        Next
        LabelMapa.Text = mapa
    End Sub
    Private Sub NaloziJob()
        ' The full path from the subitem is assigned before the load call.
        Form1.datJob = datmapa
        Form1.NaloziGsiJob()
    End Sub
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        Dim ctrl As System.Windows.Forms.ListView.SelectedListViewItemCollection = Me.ListView1.SelectedItems
        Dim x As ListViewItem
        ' With several items selected the last one wins; with none, the previous name and path
        ' stay in place.
        For Each x In ctrl
            datime = x.SubItems(0).Text
            datmapa = x.SubItems(1).Text
        Next x
        datdatum = CStr(My.Computer.FileSystem.GetFileInfo(datmapa).LastWriteTime)
        ' The label is tested before it is assigned below, so the button state follows the file
        ' name shown before this selection.
        If LabelDatoteka.Text = "" Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If
        LabelDatoteka.Text = datime
        LabelDatum.Text = datdatum
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        NaloziJob()
        Me.Close()
    End Sub
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        NaloziJob()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Only this button sets DialogResult explicitly.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonUvozi_Click(sender As Object, e As EventArgs) Handles ButtonUvozi.Click
        Form1.UvoziGsiJob()
        Me.Close()
    End Sub

End Class
