Imports System.IO

''' <summary>
''' Copies the whole card into a new folder under "Zavarovanja" beside the program, named by the
''' date and time of the backup.
''' </summary>
Public Class DialogZavarovanje

    Private Sub DialogZavarovanje_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Nalaganje seznama izmenljivih pogonov, ki so pripravljeni
        For Each drive As DriveInfo In DriveInfo.GetDrives
            If drive.DriveType = DriveType.Removable And drive.IsReady Then
                cbPgon.Items.Add(drive)
            End If
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The combo box text is the card's root, for example "E:\".
        Dim mapaZavarovanja As String = My.Application.Info.DirectoryPath & "\Zavarovanja\" & Format(Now, "yyyy-MM-dd_HH-mm-ss")
        My.Computer.FileSystem.CopyDirectory(cbPgon.Text, mapaZavarovanja)
        MsgBox("Kartica zavarovana v:" & vbNewLine & mapaZavarovanja, MsgBoxStyle.Information, "Zavarovanje Kartice")
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub cbPgon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPgon.SelectedIndexChanged
        ' Zavaruj starts disabled and is enabled only after a card has been selected.
        OK_Button.Enabled = True
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
