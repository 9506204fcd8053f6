''' <summary>
''' Drives the name-list form through its controls: names are typed and added with the add button,
''' read back from the list box, selected, and removed with a key press. A second button clears the
''' list and another closes the form, and each test gets a freshly shown form from the base class.
''' </summary>
Public Class Form1Tests
    Inherits FormTests(Of Form1)

    Private Sub AddNames(ByVal ParamArray names As String())
        For Each name As String In names
            Find("txtNombre").Text = name
            Find("cmdAdd").PerformClick()
        Next
    End Sub

    Private Function Names() As Object()
        Return CType(Find("lstlista"), ListBox).Items.Cast(Of Object)().ToArray()
    End Function

    Private Sub PressKey(ByVal key As Keys)
        ' OnKeyDown is protected, so it is called through reflection on the list box, which raises
        ' its KeyDown handlers as a real key press would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Find("lstlista"), New Object() {New KeyEventArgs(key)})
    End Sub

    <Fact>
    Public Sub AddPutsTheTypedNamesInOrder()
        AddNames("Ana", "Luis")
        Assert.Equal(New Object() {"Ana", "Luis"}, Names())
    End Sub

    <Fact>
    Public Sub PickingAnItemPutsItInTheNameBox()
        AddNames("Ana", "Luis")
        Find("lstlista").SelectedIndex = 0
        Assert.Equal("Ana", Find("txtNombre").Text)
    End Sub

    <Fact>
    Public Sub DeleteKeyRemovesTheSelectedNameAndOtherKeysDoNot()
        AddNames("Ana", "Luis")
        Find("lstlista").SelectedIndex = 0
        ' Backspace is expected to leave both names in place, so only Delete removes the selected
        ' one and empties the name box.
        PressKey(Keys.Back)
        Assert.Equal(2, Find("lstlista").Items.Count)
        PressKey(Keys.Delete)
        Assert.Equal(New Object() {"Luis"}, Names())
        Assert.Equal("", Find("txtNombre").Text)
    End Sub

    <Fact>
    Public Sub BorrarTodoEmptiesTheList()
        AddNames("Ana", "Luis")
        Find("Button1").PerformClick()
        Assert.Equal(0, Find("lstlista").Items.Count)
    End Sub

    <Fact>
    Public Sub CerrarClosesTheForm()
        Find("cmdCerrar").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
