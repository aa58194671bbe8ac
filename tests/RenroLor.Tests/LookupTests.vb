''' <summary>
''' The look-ups: game details from the BoardGameGeek stand-in, and barcode capture and results
''' from the GameUPC stand-in, reached from frmAddNewGame as staff reach them.
''' </summary>
<TestFixture>
Public Class LookupTests
    Private Const Known As String = "0029877030712"

    <TearDown>
    Public Sub TearDown()
        CleanUp()
    End Sub

    Private Shared Sub SelectGame(kiosk As Form1, name As String)
        ' Single fails the test if no listed item, or more than one, has this text.
        kiosk.ColorListBox1.SelectedItem = kiosk.ColorListBox1.Items.Cast(Of ColorListBoxItem)().Single(Function(i) i.Text = name)
    End Sub

    Private Shared Function OpenCapture(add As frmAddNewGame) As frmBarcodeCapture
        add.btnBarcode.PerformClick()
        ' The capture screen is opened with Show, so it stays among the open forms and can be
        ' found there.
        Return Open(Of frmBarcodeCapture)().Single(Function(f) f.Visible)
    End Function

    <Test>
    Public Sub SelectingAGameShowsItsDescriptionAndCloseHidesIt()
        ' Cases covered: an ID present in bgg.xml, an ID bgg.xml lacks, and no ID at all.
        Seed("zz Test Catan", "A1", "13")
        Seed("zz Test Unknown", "A2", "999999")
        Seed("zz Test No Id", "A3", "")
        Dim kiosk As Form1 = Forms.Form1
        kiosk.Show()
        ' Clears the search so every located game, including these A1 to A3 seeds, is listed.
        kiosk.Button1.PerformClick()

        SelectGame(kiosk, "zz Test Catan")
        Assert.That(kiosk.grpAboutSelected.Visible)
        Assert.That(kiosk.lblGameTitle.Text, [Is].EqualTo("zz Test Catan"))
        ' Expects an em dash, quotes, an apostrophe and line breaks, with no "&" or "<br" left. So
        ' entities and break tags in the description must become plain characters and new lines.
        Assert.That(kiosk.TextBox2.Text, Does.StartWith("Settlers gather").And.Contains("—").And.Contains(vbNewLine).And.Contains("""robber""").And.Contains("player's"))
        Assert.That(kiosk.TextBox2.Text, Does.Not.Contain("&").And.Not.Contain("<br"))

        kiosk.Button35.PerformClick()
        Assert.That(kiosk.grpAboutSelected.Visible, [Is].False)

        SelectGame(kiosk, "zz Test Unknown")
        Assert.That(kiosk.TextBox2.Text, [Is].EqualTo("Description not found in XML."))
        Assert.That(kiosk.grpAboutSelected.Visible)

        kiosk.ColorListBox1.SelectedIndex = -1
        Assert.That(kiosk.grpAboutSelected.Visible, [Is].False)

        SelectGame(kiosk, "zz Test No Id")
        ' A game with an empty gameid opens no panel.
        Assert.That(kiosk.grpAboutSelected.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub BarcodeCaptureBuildsTheBarcodeRefusesABlankOneAndOpensTheResults()
        Dim add As frmAddNewGame = Forms.frmAddNewGame
        add.Show()
        Dim capture As frmBarcodeCapture = OpenCapture(add)
        ' Ten digit presses build "1234567890". The screen stays open with no DialogResult set.
        For Each key As Button In {capture.btnBarcode1, capture.btnBarcode2, capture.btnBarcode3, capture.btnBarcode4, capture.btnBarcode5, capture.btnBarcode6, capture.btnBarcode7, capture.btnBarcode8, capture.btnBarcode9, capture.btnBarcode0}
            key.PerformClick()
        Next
        Assert.That(capture.tbBarcode.Text, [Is].EqualTo("1234567890"))
        Assert.That(capture.Visible)
        Assert.That(capture.DialogResult, [Is].EqualTo(DialogResult.None))

        ' Button1 removes the last digit: "1234567890" becomes "123456789".
        capture.Button1.PerformClick()
        Assert.That(capture.tbBarcode.Text, [Is].EqualTo("123456789"))

        capture.tbBarcode.Text = "   "
        ' A blank barcode is refused, and no results form opens.
        Assert.That(MessageFrom(Sub() capture.Button2.PerformClick()), [Is].EqualTo("Please enter a valid barcode."))
        Assert.That(capture.Visible)
        Assert.That(Open(Of FormResults)(), [Is].Empty)

        capture.tbBarcode.Text = Known
        ' A barcode that can be looked up disposes the capture screen and opens exactly one
        ' results form.
        capture.Button2.PerformClick()
        Assert.That(capture.IsDisposed)
        Assert.That(Open(Of FormResults)().Count, [Is].EqualTo(1))

        capture = OpenCapture(add)
        capture.Button3.PerformClick()
        Assert.That(capture.IsDisposed)
    End Sub

    <Test>
    Public Sub ResultsListTheCandidatesAndSelectFillsTheNewGameWhichSavesTheBarcode()
        Dim add As frmAddNewGame = Forms.frmAddNewGame
        add.Show()
        Dim capture As frmBarcodeCapture = OpenCapture(add)
        capture.tbBarcode.Text = Known
        capture.Button2.PerformClick()
        Dim results As FormResults = Open(Of FormResults)().Single()
        ' Pumped until the list fills, because the rows may arrive only after later messages run.
        Assert.That(PumpUntil(Function() results.lvResults.Items.Count > 0))
        Assert.That(results.lvResults.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text), [Is].EqualTo({"Catan|13", "Catan: Seafarers|325"}))

        Assert.That(MessageFrom(Sub() results.Button40.PerformClick()), [Is].EqualTo("Please select a game before saving."))

        results.lvResults.Items(1).Selected = True
        ' Setting Selected raises no Click, so OnClick is invoked through reflection. Its handler
        ' loads the chosen game's thumbnail.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(results.lvResults, {EventArgs.Empty})
        Assert.That(results.PictureBox1.Image, [Is].Not.Null)

        results.Button40.PerformClick()
        Assert.That(results.IsDisposed)
        ' Saving the selection disposes the results form and fills the add form's name, ID and
        ' barcode field.
        Assert.That({add.TextBox1.Text, add.tbBGGID.Text, add.barcode}, [Is].EqualTo({"Catan: Seafarers", "325", Known}))

        add.TextBox1.Text = "zz Test Seafarers"
        ' A renamed game keeps the chosen ID and barcode, and the saved row has an empty shelf.
        Assert.That(MessageFrom(Sub() add.btnSave.PerformClick()), [Is].EqualTo("Game added successfully."))
        Assert.That(Row("zz Test Seafarers"), [Is].EqualTo({"", "325", Known}))
    End Sub

    <Test>
    Public Sub AnUnknownBarcodeSaysNoResultsAndClosesTheResults()
        Dim add As frmAddNewGame = Forms.frmAddNewGame
        add.Show()
        Dim capture As frmBarcodeCapture = OpenCapture(add)
        capture.tbBarcode.Text = "1111111111111"
        Assert.That(MessageFrom(Sub() capture.Button2.PerformClick()), [Is].EqualTo("No results found."))
        Assert.That(PumpUntil(Function() Open(Of FormResults)().Count = 0))
    End Sub
End Class
