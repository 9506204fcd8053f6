''' <summary>
''' Checks the invoice form's calculate button against fixed prices, quantities, discount and VAT
''' rates, with the thread culture set first so the expected number formats are fixed.
''' </summary>
Public Class frmFacturaTests
    Inherits FormTests(Of frmFactura)

    <Fact>
    Public Sub LlevarCalculoFillsSubtotalDiscountVatAndTotal()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Find("txtV1").Text = "10"
        Find("txtcan1").Text = "2"
        Find("txtV2").Text = "20"
        Find("txtcan2").Text = "3"
        Find("txtDTO").Text = "10"
        Find("txtIVA").Text = "21"
        Find("btns").PerformClick()
        ' Subtotal is 10×2 + 20×3 = 80, the 10% discount is 8, leaving 72, and adding 21% VAT
        ' (15.12) gives 87.12.
        Assert.Equal("80", Find("txtS").Text)
        Assert.Equal("8", Find("txtRDTO").Text)
        Assert.Equal("72", Find("txtSD").Text)
        Assert.Equal("87.12", Find("txtRIVA").Text)
        Assert.Equal("87.12", Find("txtTOTAL").Text)
    End Sub

    <Fact>
    Public Sub DecimalCommaSubtotalKeepsItsDecimals()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Find("txtV1").Text = "12.5"
        Find("txtcan1").Text = "1"
        Find("txtDTO").Text = "10"
        Find("txtIVA").Text = "21"
        Find("btns").PerformClick()
        ' Under es-ES the 12.5 subtotal gives a 1,25 discount, and 11.25 × 1.21 = 13,6125, written
        ' with a decimal comma.
        Assert.Equal("1,25", Find("txtRDTO").Text)
        Assert.Equal("13,6125", Find("txtTOTAL").Text)
    End Sub
End Class
