''' <summary>
''' Two buttons convert between the text box and the binary box in opposite directions through
''' Conversor. Each handler refuses blank or whitespace-only input with an information message. Any
''' exception from the conversion is shown as an error dialog instead of escaping the event.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Turns the binary box back into text.
    ''' </summary>
    Private Sub btnConverterString_Click(sender As Object, e As EventArgs) Handles btnConverterString.Click
        Try
            If Not String.IsNullOrWhiteSpace(txtBinary.Text) Then
                txtString.Text = Conversor.BinaryToString(txtBinary.Text)
            Else
                MessageBox.Show("Informe o valor a converter", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' The text box keeps its previous contents because the assignment never ran.
            MessageBox.Show("Erro : " & ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnConverterBinary_Click(sender As Object, e As EventArgs) Handles btnConverterBinary.Click
        Try
            If Not String.IsNullOrWhiteSpace(txtString.Text) Then
                ' Only this direction passes a separator, a single space.
                txtBinary.Text = Conversor.StringToBinary(txtString.Text, " ")
            Else
                MessageBox.Show("Informe o valor a converter", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show("Erro : " & ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
