''' <summary>
''' Handles the Convert click by parsing txtOriginalValue as a whole number and showing a message
''' box. Input like "7" echoes the value; "0" or "20" gets the range message; "abc" or "2.5" fails
''' parsing and gets "Nope".
''' </summary>
Public Class frmUnitConversion

    Private Sub frmUnitConversion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click

        Dim intValue As Integer
        If Integer.TryParse(txtOriginalValue.Text, intValue) Then
            If intValue > 0 And intValue < 20 Then
                MessageBox.Show("A number...Yes " & intValue)

            Else
                MessageBox.Show("not between 1-19")
            End If
        Else
            MessageBox.Show("Nope")
        End If
    End Sub
End Class
