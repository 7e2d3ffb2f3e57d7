''' <summary>
''' Fills the list with a three-by-three multiplication table when the Multiply button is clicked.
''' </summary>
Public Class frmMain
    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click
        Dim i, j As Integer
        ' Clearing first stops repeated clicks from adding the nine rows again.
        lstTable.Items.Clear()
        For i = 1 To 3
            For j = 1 To 3
                ' i = 2, j = 3 gives "2 x 3 = 6".
                lstTable.Items.Add(i & " x " & j & " = " & i * j)
            Next j
        Next i
    End Sub
End Class
