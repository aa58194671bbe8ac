''' <summary>
''' Owner-drawn list of games: each item's image at the left, ImageWidth wide and ItemHeight high,
''' and the item's text after it in the item's colour.
''' </summary>
Public Class ColorListBox
    Inherits ListBox

    Public Property ImageWidth As Integer

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        e.DrawBackground()
        If e.Index >= 0 AndAlso e.Index < Items.Count Then
            Dim item As ColorListBoxItem = DirectCast(Items(e.Index), ColorListBoxItem)
            If item.Image IsNot Nothing Then
                e.Graphics.DrawImage(item.Image, e.Bounds.Left, e.Bounds.Top, ImageWidth, ItemHeight)
            End If
            Dim textColor As Color = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, SystemColors.HighlightText, item.ForeColor)
            TextRenderer.DrawText(e.Graphics, item.Text, e.Font, New Rectangle(e.Bounds.Left + ImageWidth + 4, e.Bounds.Top, e.Bounds.Width - ImageWidth - 4, e.Bounds.Height), textColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End If
        e.DrawFocusRectangle()
        MyBase.OnDrawItem(e)
    End Sub
End Class

''' <summary>
''' One game in a ColorListBox: its name, text colour, shelf image and BoardGameGeek ID.
''' </summary>
Public Class ColorListBoxItem
    Public Property Text As String
    Public Property ForeColor As Color
    Public Property Image As Image
    Public Property BGGGameID As String

    Public Sub New(text As String, foreColor As Color, image As Image, bggGameID As String)
        Me.Text = text
        Me.ForeColor = foreColor
        Me.Image = image
        Me.BGGGameID = bggGameID
    End Sub

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class
