Public Class frmFactura

    Private Sub btns_Click(sender As Object, e As EventArgs) Handles btns.Click
        txtS.Text = Val(txtV1.Text) * Val(txtcan1.Text) + Val(txtV2.Text) * Val(txtcan2.Text) + Val(txtv3.text) * val(txtcan3.Text) + Val(txtv4.text) * Val(txtcan4.text) + val(txtv5.Text) * val(txtcan5.Text)
        ' Reads txtS back in the culture that wrote it, so it must run after the subtotal line.
        txtRDTO.Text = CDbl(txtS.text) * Val(txtDTO.Text) / 100
        txtSD.Text = txtS.Text - txtRDTO.Text
        ' Includes the base, not only the VAT: 100 at 21% gives 121.
        txtRIVA.Text = CDbl(txtSD.text) * Val(txtIVA.Text) / 100 + txtSD.Text
        txtTOTAL.Text = txtRIVA.text
    End Sub
End Class
