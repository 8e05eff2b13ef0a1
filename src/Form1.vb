''' <summary>
''' Converts the centimetre value in the cm box to millimetres, inches, points, picas and pixels at
''' the dpi box's resolution; the other button clears every field and resets dpi to 96.
''' </summary>
Public Class Form1
    Dim centimetry_c, dpi_c As Double

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        mm.Text = ""
        cm.Text = ""
        palce.Text = ""
        pt.Text = ""
        pc.Text = ""
        px.Text = ""
        dpi.Text = 96
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        dpi_c = dpi.Text
        ' Empty or non-numeric text would throw on this implicit conversion: ask for a number instead.
        If Not IsNumeric(cm.Text) Then
            MsgBox("Podaj liczbę centymetrów.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        centimetry_c = cm.Text
        mm.Text = centimetry_c * 10
        palce.Text = 1 / 2.54 * centimetry_c
        ' Inches times 72 points per inch, so 2.54 cm gives 72.
        pt.Text = 1 / 2.54 * centimetry_c * 72
        ' Twelve points per pica, so 2.54 cm gives 6.
        pc.Text = 1 / 2.54 * centimetry_c * 72 / 12
        ' Same as centimetres / 2.54 × dpi: 2.54 cm at 96 dpi gives 96 px.
        px.Text = dpi_c / (2.54 / centimetry_c)
    End Sub

End Class
