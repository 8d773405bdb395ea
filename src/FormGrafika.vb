''' <summary>
''' Draws the point list in Form1.RichTextBox1 (id, E, N, H and a tag per row) with the extents
''' and kooFaktor that tsbPointsOnly_Click computed: the minimum corner is the origin and the
''' larger extent fills 1000 units, scaled to the window with north up.
''' </summary>
Public Class FormGrafika
    Const Rob As Integer = 30  'Rob okoli risbe v pikslih

    Private Sub FormGrafika_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim stolpci As String = " "
        If My.Settings.Stolpci = 1 Then stolpci = vbTab
        ' One point gives both extents 0 and kooFaktor Infinity; it is then drawn at the corner.
        Dim faktor As Double = 0
        If Not Double.IsInfinity(Form1.kooFaktor) Then faktor = Form1.kooFaktor
        Dim merilo As Double = (Math.Min(ClientSize.Width, ClientSize.Height) - 2 * Rob) / 1000
        For Each vrstica As String In Form1.RichTextBox1.Lines
            Dim polja() As String = vrstica.Split(stolpci.ToCharArray, StringSplitOptions.RemoveEmptyEntries)
            If polja.Length >= 5 Then
                ' A point code (word 71) may stand after the id, so E, N and H are taken from the end.
                Dim kooE As Double = Val(polja(polja.Length - 4).Replace(",", "."))
                Dim kooN As Double = Val(polja(polja.Length - 3).Replace(",", "."))
                Dim x As Single = CSng(Rob + (kooE - Form1.kooEMin) * faktor * merilo)
                Dim y As Single = CSng(ClientSize.Height - Rob - (kooN - Form1.kooNMin) * faktor * merilo)
                If polja(polja.Length - 1) = "STA" Then
                    e.Graphics.FillPolygon(Brushes.Red, {New PointF(x, y - 6), New PointF(x - 5, y + 4), New PointF(x + 5, y + 4)})
                Else
                    e.Graphics.FillEllipse(Brushes.DarkBlue, x - 3, y - 3, 6, 6)
                End If
                e.Graphics.DrawString(polja(0), Font, Brushes.Black, x + 6, y - 6)
            End If
        Next
    End Sub

    Private Sub FormGrafika_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Invalidate()
    End Sub
End Class
