<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows a new form for each test, as the program opens it, and finds its controls by name.
''' </summary>
Public MustInherit Class FormTests(Of TForm As {Form, New})
    Implements IDisposable

    Protected ReadOnly form As New TForm

    Protected Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Protected Function Find(ByVal name As String) As Object
        Return form.Controls(name)
    End Function
End Class
