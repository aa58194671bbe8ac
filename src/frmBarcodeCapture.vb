''' <summary>
''' Drives an on-screen keypad that builds a barcode in tbBarcode. Each digit button appends its
''' digit and returns focus to the text box, Button1 deletes the last character, Button2 checks the
''' trimmed text and passes it to a new FormResults before closing this form, and Button3 closes the
''' form without opening any results.
''' </summary>
Public Class frmBarcodeCapture
    Private Sub btnBarcode1_Click(sender As Object, e As EventArgs) Handles btnBarcode1.Click
        With tbBarcode
            ' Appends to the end of the current text, so pressing 1, 2 and then 3 builds "123";
            ' the other digit handlers follow the same pattern.
            .Text = .Text & "1"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode2_Click(sender As Object, e As EventArgs) Handles btnBarcode2.Click
        With tbBarcode
            .Text = .Text & "2"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode3_Click(sender As Object, e As EventArgs) Handles btnBarcode3.Click
        With tbBarcode
            .Text = .Text & "3"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode4_Click(sender As Object, e As EventArgs) Handles btnBarcode4.Click
        With tbBarcode
            .Text = .Text & "4"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode5_Click(sender As Object, e As EventArgs) Handles btnBarcode5.Click
        With tbBarcode
            .Text = .Text & "5"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode6_Click(sender As Object, e As EventArgs) Handles btnBarcode6.Click
        With tbBarcode
            .Text = .Text & "6"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode7_Click(sender As Object, e As EventArgs) Handles btnBarcode7.Click
        With tbBarcode
            .Text = .Text & "7"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode8_Click(sender As Object, e As EventArgs) Handles btnBarcode8.Click
        With tbBarcode
            .Text = .Text & "8"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode9_Click(sender As Object, e As EventArgs) Handles btnBarcode9.Click
        With tbBarcode
            .Text = .Text & "9"
            .Focus()
        End With
    End Sub

    Private Sub btnBarcode0_Click(sender As Object, e As EventArgs) Handles btnBarcode0.Click
        With tbBarcode
            .Text = .Text & "0"
            .Focus()
        End With
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        With tbBarcode
            ' Without this guard, Substring would get a length of -1 on empty text and throw.
            ' Focus is restored only when a character was actually removed.
            If .Text.Length > 0 Then
                ' Keeps every character except the last, so "123" becomes "12".
                .Text = tbBarcode.Text.Substring(0, .Text.Length - 1)
                .Focus()
            End If
        End With
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Trimming turns whitespace-only input into an empty string, which the check below
        ' rejects.
        Dim sBarcode As String = tbBarcode.Text.Trim()

        If String.IsNullOrWhiteSpace(sBarcode) Then
            MessageBox.Show("Please enter a valid barcode.")
        Else
            ' The trimmed value is passed, so any leading or trailing spaces never reach the
            ' results form.
            Dim fRes As New FormResults(sBarcode)
            fRes.Show()
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Closes the form without opening any results.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
