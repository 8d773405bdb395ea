Imports System.IO

''' <summary>
''' Project manager. "Virtualna Kartica" keeps its jobs in "Virtualna Kartica\GSI", every other
''' project in its own folder under "Projekti"; both are beside the program.
''' </summary>
Public Class FormGsiJobs
    Dim mapaProjekti As String = My.Application.Info.DirectoryPath & "\Projekti"

    Private Sub FormGsiJobs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NaloziProjekte(My.Settings.Projekt)
    End Sub

    Private Sub NaloziProjekte(izbran As String)
        ListBoxProjekti.Items.Clear()
        ListBoxProjekti.Items.Add("Virtualna Kartica")
        If My.Computer.FileSystem.DirectoryExists(mapaProjekti) Then
            For Each mapa As String In My.Computer.FileSystem.GetDirectories(mapaProjekti)
                ListBoxProjekti.Items.Add(Path.GetFileName(mapa))
            Next
        End If
        ListBoxProjekti.SelectedItem = izbran
    End Sub

    Private Sub ButtonNovProjekt_Click(sender As Object, e As EventArgs) Handles ButtonNovProjekt.Click
        Dim ime As String = TextBoxNovProjekt.Text.Trim
        If ime <> "" Then
            My.Computer.FileSystem.CreateDirectory(mapaProjekti & "\" & ime)
            TextBoxNovProjekt.Clear()
            NaloziProjekte(ime)
        End If
    End Sub

    ''' <summary>
    ''' Makes the selected project the current one and shows it in the main window.
    ''' </summary>
    Private Sub ButtonIzberi_Click(sender As Object, e As EventArgs) Handles ButtonIzberi.Click, ListBoxProjekti.DoubleClick
        If ListBoxProjekti.SelectedItem Is Nothing Then Exit Sub
        My.Settings.Projekt = ListBoxProjekti.SelectedItem.ToString
        If My.Settings.Projekt = "Virtualna Kartica" Then
            My.Settings.ProjektMapa = "Virtualna Kartica\GSI"
        Else
            My.Settings.ProjektMapa = "Projekti\" & My.Settings.Projekt
        End If
        My.Settings.Save()
        Form1.PrikaziProjekt()
        Me.Close()
    End Sub

    Private Sub ButtonZapri_Click(sender As Object, e As EventArgs) Handles ButtonZapri.Click
        Me.Close()
    End Sub
End Class
