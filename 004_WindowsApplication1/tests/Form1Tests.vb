''' <summary>
''' Presses calculator buttons by name and reads the display after each sequence. The tests cover
''' digit entry with a single decimal comma, binary operators applied on equals, one-operand
''' functions, and the two clear buttons. State persists across Press calls within a test, so each
''' assertion continues from the previous display.
''' </summary>
Public Class Form1Tests
    Inherits FormTests(Of Form1)

    Private Function Press(ByVal ParamArray buttons As String()) As String
        For Each name As String In buttons
            Find(name).PerformClick()
        Next
        Return Find("TxtDisplay").Text
    End Function

    Private Sub UseSpanishCulture()
        ' Spanish culture makes the display use a decimal comma, which the expected strings rely
        ' on.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
    End Sub

    <Fact>
    Public Sub NumberEntry()
        UseSpanishCulture()
        Assert.Equal("0,5", Press("Btn0", "Btnpunto", "Btn5"))
        Assert.False(Find("Btnpunto").Enabled)
        ' The operator starts a new number, so the point can be used again; after 2,5 it is
        ' disabled once more.
        Assert.Equal("2,5", Press("Btnmas", "Btn2", "Btnpunto", "Btn5"))
        Assert.False(Find("Btnpunto").Enabled)
        Assert.Equal("2,", Press("BtnDel"))
        Assert.Equal("0", Press("BtnDel", "BtnDel", "BtnDel"))
        Assert.Equal("7", Press("Btnmas", "Btn7"))
    End Sub

    <Fact>
    Public Sub OperatorsApplyOnEquals()
        UseSpanishCulture()
        Assert.Equal("3,5", Press("Btn2", "Btnpunto", "Btn5", "Btnmas", "Btn1", "BtnRESUL"))
        Assert.False(Find("Btnpunto").Enabled)
        Assert.Equal("2", Press("BtnC", "Btn5", "Btnmen", "Btn3", "BtnRESUL"))
        Assert.Equal("10", Press("BtnC", "Btn4", "Btnmul", "Btn2", "Btnpunto", "Btn5", "BtnRESUL"))
        Assert.Equal("5", Press("BtnC", "Btn2", "Btnmas", "Btn3", "BtnRESUL"))
        Assert.Equal("7", Press("BtnRESUL"))
        ' 7 ÷ 0 yields positive infinity, and its text comes from the current culture.
        Assert.Equal(Double.PositiveInfinity.ToString(), Press("BtnC", "Btn7", "Btndiv", "Btn0", "BtnRESUL"))
    End Sub

    <Fact>
    Public Sub FunctionsActAtOnceAndEqualsLeavesThem()
        UseSpanishCulture()
        Assert.Equal("3", Press("Btn9", "BtnRaiz"))
        Assert.Equal("3", Press("BtnRESUL"))
        Assert.Equal("0,5", Press("BtnC", "Btn5", "Btn0", "BtnPorce"))
        Assert.Equal("0,5", Press("BtnRESUL"))
        Assert.Equal("0,25", Press("BtnC", "Btn4", "BtnX"))
        Assert.False(Find("Btnpunto").Enabled)
        Assert.Equal("0,25", Press("BtnRESUL"))
    End Sub

    <Fact>
    Public Sub CeKeepsTheStoredOperandAndCDropsIt()
        UseSpanishCulture()
        ' CE clears only the 3 being typed, so 5 + 4 = 9; C clears the stored 5 too, leaving just
        ' 4.
        Assert.Equal("9", Press("Btn5", "Btnmas", "Btn3", "btnCe", "Btn4", "BtnRESUL"))
        Assert.Equal("4", Press("BtnC", "Btn5", "Btnmas", "Btn3", "BtnC", "Btn4", "BtnRESUL"))
        Assert.Equal("0,5", Press("Btn2", "Btnpunto", "BtnC", "Btnpunto", "Btn5"))
        Assert.Equal("0,5", Press("Btnpunto", "btnCe", "Btnpunto", "Btn5"))
    End Sub
End Class
