''' <summary>
''' Converts hours, minutes and seconds typed into three boxes into seconds, then adds them into a
''' total; each result box recomputes its own value whenever its text changes, so typing into it is
''' overwritten.
''' </summary>
Public Class Form1

    Private Sub Txthseg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txthseg.TextChanged
        ' Val reads leading digits and gives 0 for text with none, so 2 hours gives 7200 and an
        ' empty box gives 0.
        Txthseg.Text = Val(Txthoras.Text) * 60 * 60
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'multipluca horas,min y seg 
        Txthseg.Text = Val(Txthoras.Text) * 60 * 60
        txtmins.Text = Val(Txtmin.Text) * 60
        Txtss.Text = Val(Txtseg.Text) * 1
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtmins_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmins.TextChanged
        txtmins.Text = Val(Txtmin.Text) * 60
    End Sub

    Private Sub Txtss_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtss.TextChanged
        Txtss.Text = Val(Txtseg.Text) * 1
    End Sub

    Private Sub txtsegtotales_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsegtotales.TextChanged
        txtsegtotales.Text = Val(Txthseg.Text) + (Val(txtmins.Text) + Val(Txtss.Text))
    End Sub

    Private Sub btnts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnts.Click
        ' The sum reads the converted boxes, not the raw inputs, so Button1 must run first; e.g.
        ' 7200 + 300 + 15 = 7515.
        txtsegtotales.Text = Val(Txthseg.Text) + (Val(txtmins.Text) + Val(Txtss.Text))

    End Sub
End Class
