Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstlista.ClearSelected()
        txtNombre.Clear()
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Adds the text as typed, with no check for empty or duplicate names.
        lstlista.Items.Add(txtNombre.Text)
    End Sub

    Private Sub lstlista_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstlista.KeyDown
        If e.KeyCode = Keys.Delete Then
            With lstlista
                ' Count down because each Remove shrinks SelectedItems, so lower indexes stay
                ' valid.
                For i As Integer = .SelectedItems.Count - 1 To 0 Step -1    'Loop in case multiple items selected
                    .Items.Remove(.SelectedItems(i))
                Next
            End With
        End If
    End Sub

    Private Sub lstlista_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstlista.SelectedIndexChanged
        ' Runs on every selection change, including those from Delete removals, so the text box
        ' follows what stays selected. With none selected it is emptied: Mono's GetItemText throws
        ' on Nothing, so "" stands in for it.
        txtNombre.Text = lstlista.GetItemText(If(lstlista.SelectedItem, ""))
    End Sub

    Private Sub txtNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNombre.TextChanged

    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Close()
    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        lstlista.Items.Clear()
    End Sub
End Class
