Public Class DialogIzracunHzCor

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonIzr_Click(sender As Object, e As EventArgs) Handles ButtonIzr.Click
        'pridobivanje integer dela in vstavljanje v stevec
        Dim startHz As String() = Split(TextBox1.Text.Replace(",", ".") & ".", ".")
        ' The part after the point (or comma) is read as MMSS: two digits of minutes, the rest
        ' seconds. The added "." gives text with no point an empty MMSS part, and Val reads an
        ' empty part as 0. 30.153 reads as 15' 3", so seconds need both digits.
        ' Example: 30.1530 gives 30 + 15/60 + 30/3600 = 30.258333.
        Dim DegHzInt As Double = Val(startHz(0))

        '(decimalke v minute) minute deljene s stopinjami
        Dim DegHzDms As Double = Val(Strings.Left(startHz(1), 2)) / 60

        '(decimalke v sekunde) sekunde deljene s stopinjami
        Dim DegHzSec As Double = Val(Mid(startHz(1), 3)) / 3600

        '(deg nov) preračunane stopinje = minute/60
        Dim DegHz As Double = DegHzInt + DegHzDms + DegHzSec

        ' izpis preračunanih Hz stopinj pomaknjenih decimalnih mest na desno (spremembe ukazov sem naredil v podforma) v masketextbox
        MaskedTextBoxDegHz.Text = Format(DegHz, "0.000000")

        'pridobivanje integer dela in vstavljanje v stevec
        Dim corrHz As String() = Split(TextBox2.Text.Replace(",", ".") & ".", ".")
        Dim DegHzCorInt As Double = Val(corrHz(0))

        '(decimalke v minute) minute deljene s stopinjami
        Dim DegHzCorDms As Double = Val(Strings.Left(corrHz(1), 2)) / 60

        '(decimalke v sekunde) sekunde deljene s stopinjami
        Dim DegHzCorSec As Double = Val(Mid(corrHz(1), 3)) / 3600

        '(deg nov) preračunane stopinje = minute/60
        ' A negative correction (-0.3000 too) takes its minutes and seconds negative as well.
        Dim DegHzCor As Double = DegHzCorInt + If(corrHz(0).Trim.StartsWith("-"), -1, 1) * (DegHzCorDms + DegHzCorSec)

        ' izpis preračunanih Hz stopinj pomaknjenih decimalnih mest na desno (spremembe ukazov sem naredil v podforma) v masketextbox
        MaskedTextBoxDegHzCor.Text = Format(DegHzCor, "0.000000")

        ' Prištevanje DegHz na novo CORR
        Dim DegHzNov As Double = DegHz + DegHzCor

        ' Ko gredo decimalke preko 360 stopinj torej ko je vsota npr. 390 se upošteva samo prejšnja stopinja torej 30 corrigiran na Hz vedno. Tako dobimo vse možne variacije stopinj.
        If DegHzNov >= 360 Then
            ' One subtraction brings any sum below 720 back within a full circle.
            DegHzNov -= 360
        End If
        ' A negative correction can take the sum below 0; one addition brings it back.
        If DegHzNov < 0 Then
            DegHzNov += 360
        End If

        ' izpis preračunanih Hz oz. novih stopinj pomaknjenih decimalnih mest na desno (spremembe ukazov sem naredil v podforma) v masketextbox
        MaskedTextBoxHzNov.Text = Format(DegHzNov, "0.000000")

        'Izpis Hz v DMS izračun
        Dim test = MaskedTextBoxHzNov.Text

        ' izpis preračunanih Hz v DMS v textbox
        Dim HzMerDmsInt As Double = Int(test)
        ' DMS is rebuilt from the shown six-decimal text, rounded to whole seconds: 30.258333
        ' gives 30°, 15.5 minutes, so 15' and 30", and 10.333333 gives 10° 20' 00".
        Dim HzMerDms = Math.Round((CDbl(test) - HzMerDmsInt) * 3600) / 60
        Dim HzMerDmsMin As Double = Int(HzMerDms)
        Dim HzMerDmsSec As Double = Format((HzMerDms - HzMerDmsMin) * 60, "00")

        ' združitev formata DMS brez presledkov, (premešanje pike)
        Dim HzDms As String = HzMerDmsInt.ToString + "." + Format(HzMerDmsMin, "00") + Format(HzMerDmsSec, "00")
        ' Sixteen digits as in the input masks: eight zeros, DDDMMSS and a trailing 0, the layout
        ' ButtonUpGsi_Click reads back.
        Dim HzDmsGsi As String = "21.324" + "+00000000" + Format(HzMerDmsInt, "000") + Format(HzMerDmsMin, "00") + Format(HzMerDmsSec, "00") + "0 "

        'nastavitev mask za vnos v masktextBoxDMS
        MaskedTextBoxHzNovDms.Text = HzDms
        MaskedTextBoxGsiHzNov.Text = HzDmsGsi

    End Sub

    Private Sub ButtonKopirajHzTxt_Click(sender As Object, e As EventArgs) Handles ButtonKopirajHzTxt.Click
        Clipboard.SetText(MaskedTextBoxHzNovDms.Text)
    End Sub

    Private Sub ButtonKopirajHzGsi_Click(sender As Object, e As EventArgs) Handles ButtonKopirajHzGsi.Click
        Clipboard.SetText(MaskedTextBoxGsiHzNov.Text)
    End Sub

    ' Podprogram za preračunavanje GSI v format nazaj
    Private Sub ButtonUpGsi_Click(sender As Object, e As EventArgs) Handles ButtonUpGsi.Click
        ' The last eight digits of the record hold DDDMMSS plus one more digit, so dividing by
        ' 100000 gives D.MMSS, e.g. 03015300 becomes 30.1530 (30° 15' 30"). Spaces are removed
        ' first so the mask's trailing space is not counted.
        Dim StartHz As Double = Strings.Right(Replace(MaskedTextBoxGsiHz.Text, " ", ""), 8) / 100000
        TextBox1.Text = Format(StartHz, "0.0000")

        Dim stopinjeCor As Double = Strings.Right(Replace(MaskedTextBoxGsiHzCor.Text, " ", ""), 8) / 100000
        TextBox2.Text = Format(stopinjeCor, "0.0000")

    End Sub

End Class
