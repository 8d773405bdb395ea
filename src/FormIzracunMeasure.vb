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

    Private Sub cbPrizma_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPrizma.SelectedIndexChanged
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
        ' the centre (130,130), north up. For example, dE=-30 and dN=10 give faktor=4, so the
        ' line ends at (10,90).
        If Math.Abs(dE) > Math.Abs(dN) Then faktor = 120 / Math.Abs(dE) Else faktor = 120 / Math.Abs(dN)
        ' A point straight above or below the station (dE = dN = 0) has no line to draw.
        If dE = 0 And dN = 0 Then faktor = 0
        Dim iE = dE * faktor
        Dim [iN] = dN * faktor
        Dim gE As Single
        Dim gN As Single
        Dim fromX As Single = 130
        Dim fromY As Single = 130
        gE = iE + fromX
        gN = fromY - [iN]

        g.DrawLine(Pens.DarkBlue, New Point(CInt(fromX), CInt(fromY)), New Point(CInt(gE), CInt(gN)))
        g.DrawRectangle(Pens.Gray, 10, 10, 240, 240)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' CDbl parses with the current culture and throws on empty or non-numeric text.
        stnE = CDbl(tbStnE.Text)
        stnN = CDbl(tbStnN.Text)
        stnH = CDbl(tbStnH.Text)
        stnHinst = CDbl(tbStnHins.Text)
        merIme = tbMerIme.Text
        merE = CDbl(tbMerE.Text)
        merN = CDbl(tbMerN.Text)
        merH = CDbl(tbMerH.Text)
        merHpriz = CDbl(tbMerHpriz.Text)
        merPriz = cbPrizma.Text
        ' The constants set above are written with a point, so the constant is read as the
        ' editor reads its values: a comma counts as the point, whatever the culture.
        merPrCons = Val(tbMerPrCons.Text.Replace(",", "."))
        PrikazGrafike()

        ' Hz clockwise from north, V the zenith angle, dH (dVis) from the instrument to the reflector.
        Dim dE As Double = merE - stnE
        Dim dN As Double = merN - stnN
        Dim Hz As Double = Math.Atan2(dE, dN) * 180 / Math.PI
        If Hz < 0 Then Hz += 360
        Dim Dhor As Double = Math.Sqrt(dE * dE + dN * dN)
        Dim dVis As Double = (merH + merHpriz) - (stnH + stnHinst)
        Dim Ds As Double = Math.Sqrt(Dhor * Dhor + dVis * dVis)
        Dim V As Double = 90 - Math.Atan2(dVis, Dhor) * 180 / Math.PI
        LabelIzrHz.Text = Format(KotDms(Hz), "0.0000")
        LabelIzrV.Text = Format(KotDms(V), "0.0000")
        LabelIzrDs.Text = Format(Ds, "0.000")
        LabelIzrDh.Text = Format(Dhor, "0.000")
        LabelIzrDhVis.Text = Format(dVis, "0.000")

        ' One GSI-16 line in the word order of a measured point: PtID, Hz, V, SD, HD, RefHt,
        ' PrCons, HtDif, E, N, H.
        tbGsiOut.Text = "*110000+" & merIme.PadLeft(16, "0") & " " & BesedaGsi("21.324", KotDms(Hz) * 100000) & BesedaGsi("22.324", KotDms(V) * 100000) &
            BesedaGsi("31..00", Ds * 1000) & BesedaGsi("32..00", Dhor * 1000) & BesedaGsi("87..10", merHpriz * 1000) & BesedaGsi("58..16", merPrCons * 10000) &
            BesedaGsi("33..00", dVis * 1000) & BesedaGsi("81..00", merE * 1000) & BesedaGsi("82..00", merN * 1000) & BesedaGsi("83..00", merH * 1000)
    End Sub

    ''' <summary>
    ''' Degrees as D.MMSS, rounded to whole seconds: 36.8699 gives 36.5212, and 59°59'59.76"
    ''' gives 60.0000.
    ''' </summary>
    Function KotDms(kot As Double) As Double
        Dim sekunde As Double = Math.Round(kot * 3600)
        Return Int(sekunde / 3600) + Int((sekunde Mod 3600) / 60) / 100 + (sekunde Mod 60) / 10000
    End Function

    ''' <summary>A GSI-16 word: code and info, sign and 16 digits of the whole value.</summary>
    Function BesedaGsi(koda As String, vrednost As Double) As String
        Return koda & If(vrednost < 0, "-", "+") & Format(Math.Abs(vrednost), "0000000000000000") & " "
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Like the editor's own Vstavi: the line goes in front of the caret's line, and the
        ' editor's TextChanged marks the file as changed.
        Form2.RichTextBoxEdit.SelectionStart = Form2.RichTextBoxEdit.GetFirstCharIndexOfCurrentLine()
        Form2.RichTextBoxEdit.SelectionLength = 0
        Form2.RichTextBoxEdit.SelectedText = tbGsiOut.Text & vbCrLf
    End Sub

    Private Sub FormIzracunMeasure_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The Graphics from CreateGraphics in Load is released with the form.
        g.Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
