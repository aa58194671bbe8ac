''' <summary>
''' Kiosk dialog that builds a barcode from on-screen digit buttons or typed and scanned input, then
''' opens the results form.
''' </summary>
Public Class frmBarcodeCapture
    Private Sub btnBGGID1_Click(sender As Object, e As EventArgs) Handles btnBGGID1.Click
        With tbBGGID
            ' Each digit button appends to the end; the Focus call puts keyboard input back in the
            ' text box so typing or scanning continues there.
            .Text = .Text & "1"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID2_Click(sender As Object, e As EventArgs) Handles btnBGGID2.Click
        With tbBGGID
            .Text = .Text & "2"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID3_Click(sender As Object, e As EventArgs) Handles btnBGGID3.Click
        With tbBGGID
            .Text = .Text & "3"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID4_Click(sender As Object, e As EventArgs) Handles btnBGGID4.Click
        With tbBGGID
            .Text = .Text & "4"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID5_Click(sender As Object, e As EventArgs) Handles btnBGGID5.Click
        With tbBGGID
            .Text = .Text & "5"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID6_Click(sender As Object, e As EventArgs) Handles btnBGGID6.Click
        With tbBGGID
            .Text = .Text & "6"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID7_Click(sender As Object, e As EventArgs) Handles btnBGGID7.Click
        With tbBGGID
            .Text = .Text & "7"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID8_Click(sender As Object, e As EventArgs) Handles btnBGGID8.Click
        With tbBGGID
            .Text = .Text & "8"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID9_Click(sender As Object, e As EventArgs) Handles btnBGGID9.Click
        With tbBGGID
            .Text = .Text & "9"
            .Focus()
        End With
    End Sub

    Private Sub btnBGGID0_Click(sender As Object, e As EventArgs) Handles btnBGGID0.Click
        With tbBGGID
            .Text = .Text & "0"
            .Focus()
        End With
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        With tbBGGID
            ' Guard needed because Substring(0, -1) throws on an empty box; "123" becomes "12".
            If .Text.Length > 0 Then
                .Text = tbBGGID.Text.Substring(0, .Text.Length - 1)
                .Focus()
            End If
        End With
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Trimmed so an entry of only spaces is rejected and the results form gets no padding.
        Dim sBarcode As String = tbBGGID.Text.Trim()

        If String.IsNullOrWhiteSpace(sBarcode) Then
            MessageBox.Show("Please enter a valid barcode.")
        Else
            ' Shown without an owner, so it stays open after this dialog closes.
            Dim fRes As New FormResults(sBarcode)
            fRes.Show()
            Me.Close()
        End If
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
