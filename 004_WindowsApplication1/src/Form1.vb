''' <summary>
''' Implements a calculator form whose display text holds the number being typed. Digit and comma
''' buttons append to that text, and the binary operators save it as a Double in dbl, record the
''' chosen operation word in str, and reset the display to 0 for the second operand. The = button
''' combines dbl with the display according to str. Square root, percentage and reciprocal act on
''' the display at once. Every handler that rewrites the display also updates whether the comma
''' button is enabled, so a number can hold only one comma.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Operation word set by the operator and function buttons; = acts only on "suma", "resta",
    ''' "multiplicacion" and "divicion", and any other word leaves the display unchanged.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Left operand saved by the operator buttons; the functions also store their input here.
    ''' </summary>
    Dim dbl As Double
    ''' <summary>
    ''' Set to 1 by the comma handler, which then tests it.
    ''' </summary>
    Dim btp As Double

    Private Sub Btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn0.Click
        ' Comparing the text with "0" replaces only a display reading exactly zero by the digit;
        ' "0," and an empty display get the digit appended.
        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 0
        Else
            TxtDisplay.Text = TxtDisplay.Text & 0
        End If
    End Sub

    ''' <summary>
    ''' Btn1 through Btn9 follow the same pattern as Btn0, with the Integer turned into text by
    ''' implicit conversion: "0" then 1 gives "1", and "12" then 1 gives "121".
    ''' </summary>
    Private Sub Btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn1.Click
        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 1
        Else
            TxtDisplay.Text = TxtDisplay.Text & 1
        End If
    End Sub

    Private Sub Btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn2.Click

        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 2
        Else
            TxtDisplay.Text = TxtDisplay.Text & 2
        End If
    End Sub

    Private Sub Btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn3.Click
        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 3
        Else
            TxtDisplay.Text = TxtDisplay.Text & 3
        End If
    End Sub

    Private Sub Btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn4.Click
        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 4
        Else
            TxtDisplay.Text = TxtDisplay.Text & 4
        End If
    End Sub

    Private Sub Btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn5.Click

        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 5
        Else
            TxtDisplay.Text = TxtDisplay.Text & 5
        End If
    End Sub

    Private Sub Btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn6.Click
        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 6
        Else
            TxtDisplay.Text = TxtDisplay.Text & 6
        End If
    End Sub

    Private Sub Btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn7.Click
        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 7
        Else
            TxtDisplay.Text = TxtDisplay.Text & 7
        End If
    End Sub

    Private Sub Btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn8.Click
        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 8
        Else
            TxtDisplay.Text = TxtDisplay.Text & 8
        End If
    End Sub

    Private Sub Btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn9.Click

        If TxtDisplay.Text = "0" Then
            TxtDisplay.Text = 9
        Else
            TxtDisplay.Text = TxtDisplay.Text & 9
        End If
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click

        ' The guard keeps Mid from getting a negative length when the display is empty.
        If Len(TxtDisplay.Text) > 0 Then
            ' Mid keeps everything but the last character, so "12,5" becomes "12,".
            TxtDisplay.Text = (Mid(TxtDisplay.Text, 1, Len(TxtDisplay.Text) - 1))
        End If
        ' What no longer reads as a number, such as "" or "-", becomes 0 for the operators, and a
        ' deleted comma can be typed again.
        If Not IsNumeric(TxtDisplay.Text) Then TxtDisplay.Text = 0
        Btnpunto.Enabled = InStr(TxtDisplay.Text, ",") = 0
    End Sub

    Private Sub Btnmas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnmas.Click
        ' The display text is converted to Double here. Each operator overwrites dbl this way, so
        ' with 2 + 3 + 4 = only 3 and 4 are added, giving 7.
        dbl = TxtDisplay.Text
        str = "suma"
        ' Resetting to "0" lets the next digit replace the display instead of being appended to
        ' it.
        TxtDisplay.Text = 0
        Btnpunto.Enabled = True
    End Sub

    Private Sub BtnRESUL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRESUL.Click
        ' For example, 8, then -, then 3, then = stores 8 in dbl and "resta" in str, and the
        ' result is 8 - 3 = 5. Since str stays set, pressing = again subtracts 3 from 8 only if 3
        ' is still shown; after 5 is shown it computes 8 - 5 = 3.
        If str = "suma" Then
            ' With a Double on the left, + converts the text to a number and adds instead of
            ' joining strings.
            TxtDisplay.Text = dbl + TxtDisplay.Text
        ElseIf str = "resta" Then
            TxtDisplay.Text = dbl - TxtDisplay.Text
        ElseIf str = "multiplicacion" Then
            TxtDisplay.Text = dbl * TxtDisplay.Text
        ElseIf str = "divicion" Then
            TxtDisplay.Text = dbl / TxtDisplay.Text
        End If
        ' A result such as 10 / 4 may show a comma, so the comma button is disabled then.
        Btnpunto.Enabled = InStr(TxtDisplay.Text, ",") = 0
    End Sub

    Private Sub Btnmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnmen.Click
        dbl = TxtDisplay.Text
        str = "resta"
        TxtDisplay.Text = 0
        Btnpunto.Enabled = True
    End Sub

    Private Sub Btnmul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnmul.Click
        dbl = TxtDisplay.Text
        str = "multiplicacion"
        TxtDisplay.Text = 0
        Btnpunto.Enabled = True
    End Sub

    Private Sub Btndiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btndiv.Click
        dbl = TxtDisplay.Text
        str = "divicion"
        TxtDisplay.Text = 0
        Btnpunto.Enabled = True
    End Sub

    Private Sub BtnRaiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRaiz.Click
        dbl = TxtDisplay.Text
        str = "raiz"
        ' Raising to the power 0.5 gives the square root, so 9 becomes 3.
        TxtDisplay.Text = dbl ^ (0.5)
        Btnpunto.Enabled = InStr(TxtDisplay.Text, ",") = 0
    End Sub

    Private Sub BtnPorce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPorce.Click
        dbl = TxtDisplay.Text
        str = "porcentaje"
        ' 50 becomes 0.5.
        TxtDisplay.Text = dbl / 100
        Btnpunto.Enabled = InStr(TxtDisplay.Text, ",") = 0
    End Sub

    Private Sub BtnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnC.Click
        ' Unlike Ce, this also zeroes the left operand. Neither clear resets str, so a pending
        ' operation still applies at =.
        TxtDisplay.Text = 0
        dbl = 0
        Btnpunto.Enabled = True
    End Sub

    Private Sub btnCe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCe.Click
        TxtDisplay.Text = 0
        Btnpunto.Enabled = True
    End Sub
    
    Private Sub BtnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnX.Click
        dbl = TxtDisplay.Text
        str = " uno sobre x "
        ' Reciprocal: 4 becomes 0.25.
        TxtDisplay.Text = 1 / dbl
        Btnpunto.Enabled = InStr(TxtDisplay.Text, ",") = 0
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Btnpunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnpunto.Click
        ' On a display of "0" this gives "0,", which the digit handlers then extend.
        TxtDisplay.Text = TxtDisplay.Text & ","
        btp = 1

        ' Disabling the button after one comma allows a single decimal separator per number. The
        ' operators, C and Ce enable it again; the functions, = and Del do so when the display
        ' holds no comma.
        If (btp = 1) Then
            Btnpunto.Enabled = False
        End If


    End Sub

End Class
