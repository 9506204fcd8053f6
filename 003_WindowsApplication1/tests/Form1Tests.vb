''' <summary>
''' Exercises the time-conversion form. One button turns hours, minutes and seconds into seconds in
''' three result boxes, and a second button sums those result boxes rather than the inputs, so the
''' total depends on converting first.
''' </summary>
Public Class Form1Tests
    Inherits FormTests(Of Form1)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from 2 h, 3 min and 5 s on a
    ''' freshly shown form.
    ''' </summary>
    Public Sub New()
        Find("Txthoras").Text = "2"
        Find("Txtmin").Text = "3"
        Find("Txtseg").Text = "5"
    End Sub

    <Fact>
    Public Sub LlevarCuentaThenTotalSegundos()
        Find("Button1").PerformClick()
        Assert.Equal("7200", Find("Txthseg").Text)
        Assert.Equal("180", Find("txtmins").Text)
        Assert.Equal("5", Find("Txtss").Text)
        Find("btnts").PerformClick()
        Assert.Equal("7385", Find("txtsegtotales").Text)
    End Sub

    <Fact>
    Public Sub TotalSumsTheConvertedBoxesNotTheInputs()
        Find("btnts").PerformClick()
        Assert.Equal("0", Find("txtsegtotales").Text)
    End Sub

    <Fact>
    Public Sub ResultBoxesRewriteThemselvesFromTheirInputBoxes()
        Find("Button1").PerformClick()
        For Each name As String In {"Txthseg", "txtmins", "Txtss"}
            ' Typing into a result box is expected to recompute it from its input box, so the 1
            ' does not stick.
            Find(name).Text = "1"
        Next
        Assert.Equal("7200", Find("Txthseg").Text)
        Assert.Equal("180", Find("txtmins").Text)
        Assert.Equal("5", Find("Txtss").Text)
        Find("txtsegtotales").Text = "1"
        Assert.Equal("7385", Find("txtsegtotales").Text)
    End Sub

    <Fact>
    Public Sub EmptyBoxesCountAsZero()
        For Each name As String In {"Txthoras", "Txtmin", "Txtseg"}
            Find(name).Text = ""
        Next
        Find("Button1").PerformClick()
        For Each name As String In {"Txthseg", "txtmins", "Txtss"}
            Assert.Equal("0", Find(name).Text)
        Next
    End Sub
End Class
