Imports System.IO.Compression
Public Class FormIzracunMeasure
    Public g As Graphics
    Dim stnE
    Dim stnN
    Dim stnH
    Dim stnHinst
    Dim merIme
    Dim merE
    Dim merN
    Dim merH
    Dim merHpriz
    Dim merPriz
    Dim merPrCons

    Private Sub FormIzracunMeasure_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Drawing through CreateGraphics is not kept, so any repaint of the form erases the line.
        g = CreateGraphics()
        ' Setting the index raises SelectedIndexChanged, which fills tbMerPrCons before the first
        ' calculation.
        cbPrizma.SelectedIndex = 0
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPrizma.SelectedIndexChanged
        ' The cases must match the cbPrizma item texts exactly, or no constant is set.
        Select Case cbPrizma.Text
            Case "Red Laser"
                tbMerPrCons.Text = "+0.0344"
                tbMerPrCons.Enabled = False
                LabelPrCons.Enabled = False
            Case "Leica Circ. Prism"
                tbMerPrCons.Text = "+0.0000"
                tbMerPrCons.Enabled = False
                LabelPrCons.Enabled = False
            Case "Leica Mini Prism"
                tbMerPrCons.Text = "+0.0175"
                tbMerPrCons.Enabled = False
                LabelPrCons.Enabled = False
            Case "Vnos konstante..."
                tbMerPrCons.Text = "+0.0000"
                tbMerPrCons.Enabled = True
                LabelPrCons.Enabled = True
        End Select

    End Sub

    Sub PrikazGrafike()
        g.Clear(SystemColors.Control)
        Dim dE = merE - stnE
        Dim dN = merN - stnN
        Dim faktor
        ' Scales the longer side to 120 px so the line stays inside the 240 px box drawn around
        ' the centre (130,130). For example, dE=30 and dN=10 give faktor=4, so the line ends at
        ' (250,170).
        If dE > dN Then faktor = 120 / dE Else faktor = 120 / dN
        Dim iE = dE * faktor
        Dim [iN] = dN * faktor
        Dim gE As Single
        Dim gN As Single
        Dim fromX As Single = 130
        Dim fromY As Single = 130
        gE = iE + 130
        gN = [iN] + 130
        tbGsiOut.Text = "dE=" & dE.ToString & " dN=" & dN.ToString & " / " & "f=" & faktor.ToString & " / " &
        "iE=" & iE.ToString & " iN=" & [iN].ToString & " gE=" & gE.ToString & " gN=" & gN.ToString

        g.DrawLine(Pens.DarkBlue, New Point(CInt(fromX), CInt(fromY)), New Point(CInt(gE), CInt(gN)))
        g.DrawRectangle(Pens.Gray, 10, 10, 240, 240)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' CDbl parses with the current culture and throws on empty or non-numeric text.
        stnE = CDbl(tbStnE.Text)
        stnN = CDbl(tbStnN.Text)
        stnH = CDbl(tbStnH.Text)
        stnHinst = CDbl(tbStnHins.Text)
        merIme = tbMerIme.Text.ToString
        merE = CDbl(tbMerE.Text)
        merN = CDbl(tbMerN.Text)
        merH = CDbl(tbMerH.Text)
        merHpriz = CDbl(tbMerHpriz.Text)
        merPriz = cbPrizma.Text.ToString
        merPrCons = CDbl(tbMerPrCons.Text)
        PrikazGrafike()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
