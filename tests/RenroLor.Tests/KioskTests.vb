''' <summary>
''' The kiosk and staff jobs: start, keypad search, ^^ADMIN, modify game data, add a game; run
''' against the games service stand-in and the stand-in database.
''' </summary>
<TestFixture>
Public Class KioskTests
    ''' <summary>
    ''' Shelves that count as located: one capital letter A to G and one digit 1 to 3, matched
    ''' case-sensitively through BINARY. "B3" matches, while "" and "H1" don't. The tests compare
    ''' the kiosk list with this query's names in name order.
    ''' </summary>
    Private Const Located As String = "SELECT name FROM board_games WHERE shelf REGEXP BINARY '^[A-G][1-3]$' ORDER BY name"

    <TearDown>
    Public Sub TearDown()
        ' Deletes every row named "zz Test…" and closes each form but the kiosk, so one test's
        ' seeds and windows don't reach the next.
        CleanUp()
    End Sub

    <Test>
    Public Sub StartShowsTheKioskFullScreenListingEveryLocatedGameByNameWithItsShelfImage()
        ' Three seeds cover the cases: a shelf inside the located range, an empty shelf, and
        ' cabinet H, which is outside A to G.
        Seed("zz Test Located", "B3", "13")
        Seed("zz Test Unshelved", "", "13")
        Seed("zz Test Cabinet H", "H1", "13")
        ' Assigning Nothing drops the default instance, so the next read builds a new kiosk that
        ' loads the rows seeded above.
        Forms.Form1 = Nothing
        Dim kiosk As Form1 = Forms.Form1
        kiosk.Show()
        Application.DoEvents()

        Assert.That(kiosk.Bounds, [Is].EqualTo(Screen.PrimaryScreen.Bounds))
        Assert.That(Listed(kiosk.ColorListBox1), [Is].EqualTo(Names(Located)))
        Assert.That(Listed(kiosk.ColorListBox1), Has.Member("zz Test Located").And.No.Member("zz Test Unshelved").And.No.Member("zz Test Cabinet H"))
        Assert.That(kiosk.ColorListBox1.Items.Cast(Of ColorListBoxItem)().All(Function(i) i.Image IsNot Nothing))
    End Sub

    <Test>
    Public Sub KeypadSearchNarrowsTheListAndClearShowsEveryLocatedGameAgain()
        ' The name holds a period, a digit, a space and a caret, so each of those keypad keys must
        ' type its own character.
        Seed("zz Test q.9 ^z", "A2", "")
        Dim kiosk As Form1 = Forms.Form1
        kiosk.Show()

        For Each key As Button In {kiosk.btnKeyPadQ, kiosk.btnKeyPadPeriod, kiosk.btnKeyPad9, kiosk.btnKeyPadSpace, kiosk.btnKeyPadUpper, kiosk.btnKeyPadZ, kiosk.btnKeyPadX}
            key.PerformClick()
        Next
        ' Letters come out in capitals and the Upper key adds "^". The trailing X makes the text
        ' match no name.
        Assert.That(kiosk.TextBox1.Text, [Is].EqualTo("Q.9 ^ZX"))
        Assert.That(Listed(kiosk.ColorListBox1), [Is].Empty)

        kiosk.btnKeyPadBS.PerformClick()
        Assert.That(kiosk.TextBox1.Text, [Is].EqualTo("Q.9 ^Z"))
        ' After backspace, "Q.9 ^Z" finds the lowercase seed, so the kiosk search ignores case.
        Assert.That(Listed(kiosk.ColorListBox1), [Is].EqualTo({"zz Test q.9 ^z"}))

        ' Button1 is the clear key. It empties the box and brings back every located game.
        kiosk.Button1.PerformClick()
        Assert.That(kiosk.TextBox1.Text, [Is].Empty)
        Assert.That(Listed(kiosk.ColorListBox1), [Is].EqualTo(Names(Located)))
    End Sub

    <Test>
    Public Sub TypingAdminClearsTheBoxAndOpensTheStaffScreenWhoseButtonsOpenTheAdminScreens()
        Dim kiosk As Form1 = Forms.Form1
        kiosk.Show()
        Dim boxWhileOpen As String = Nothing
        Dim opened As New List(Of String)
        ' Registered before typing because the staff screen may hold the clicks below until it
        ' closes. The timer ticks still run inside that screen's message loop, so the action
        ' presses its buttons and closes it.
        WhenReady(Function() Open(Of frmAdmin)().Any(Function(f) f.Visible),
                  Sub()
                      Dim admin As frmAdmin = Open(Of frmAdmin)().Single()
                      ' Read while the staff screen is open, to prove the kiosk box was already
                      ' cleared.
                      boxWhileOpen = kiosk.TextBox1.Text
                      admin.btnAddNewGame.PerformClick()
                      admin.btnModifyLocations.PerformClick()
                      opened.AddRange(Open(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name))
                      admin.btnClose.PerformClick()
                  End Sub)

        ' Upper pressed twice gives "^^", and A D M I N completes "^^ADMIN".
        For Each key As Button In {kiosk.btnKeyPadUpper, kiosk.btnKeyPadUpper, kiosk.btnKeyPadA, kiosk.btnKeyPadD, kiosk.btnKeyPadM, kiosk.btnKeyPadI, kiosk.btnKeyPadN}
            key.PerformClick()
        Next

        Assert.That(boxWhileOpen, [Is].Empty)
        Assert.That(opened, [Is].SupersetOf({"frmAdmin", "frmAddNewGame", "frmModifyLocations"}))
        Assert.That(Open(Of frmAdmin)().Any(Function(f) f.Visible), [Is].False)
        Assert.That(Listed(kiosk.ColorListBox1), [Is].EqualTo(Names(Located)))
    End Sub

    <Test>
    Public Sub ModifySavesShelfAndIdAndTheKioskThenListsTheGame()
        Seed("zz Test Modify", "", "12")
        Dim kiosk As Form1 = Forms.Form1
        kiosk.Show()
        Dim modify As frmModifyLocations = Forms.frmModifyLocations
        modify.Show()
        ' The default Names query lists every row, shelved or not, so the modify list must hold
        ' all games in name order.
        Assert.That(modify.ComboBox1.Items.Cast(Of String)(), [Is].EqualTo(Names()))

        modify.ComboBox1.SelectedItem = "zz Test Modify"
        Assert.That(modify.tbBGGID.Text, [Is].EqualTo("12"))
        Assert.That(modify.PictureBox1.Image, [Is].Not.Null)

        ' Starting from "12", pressing 3 gives "123" and 0 gives "1230". Button1 then removes the
        ' last digit, leaving "123".
        modify.btnBGGID3.PerformClick()
        modify.btnBGGID0.PerformClick()
        modify.Button1.PerformClick()
        Assert.That(modify.tbBGGID.Text, [Is].EqualTo("123"))

        ' Cabinet C with shelf 2 is saved as shelf "C2".
        modify.cabinetC.Checked = True
        modify.shelf2.Checked = True
        Assert.That(MessageFrom(Sub() modify.Button40.PerformClick()), [Is].EqualTo("Game updated successfully."))

        ' The row's shelf, gameid and barcode; the barcode stays empty because nothing set it.
        Assert.That(Row("zz Test Modify"), [Is].EqualTo({"C2", "123", ""}))
        ' The kiosk, opened before the save, must list the game now that "C2" fits the located
        ' pattern.
        Assert.That(Listed(kiosk.ColorListBox1), Has.Member("zz Test Modify"))
        Assert.That(modify.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub WithTheGamesServiceUnreachableTheKioskAndModifyStayOpenWithEmptyListsAndModifyStillSaves()
        Seed("zz Test Offline", "", "12")
        Dim modify As frmModifyLocations = Forms.frmModifyLocations
        modify.Show()
        WithGamesServiceDown(
            Sub()
                ' The kiosk is rebuilt inside the outage so that it loads while the games service
                ' is unreachable.
                Forms.Form1 = Nothing
                Dim kiosk As Form1 = Forms.Form1
                kiosk.Show()
                Assert.That(Listed(kiosk.ColorListBox1), [Is].Empty)
                kiosk.btnKeyPadA.PerformClick()
                Assert.That(kiosk.TextBox1.Text, [Is].EqualTo("A"))
                Assert.That(Listed(kiosk.ColorListBox1), [Is].Empty)

                modify.ComboBox1.SelectedItem = "zz Test Offline"
                ' Empty although the row holds "12". With only the service address changed, the ID
                ' shown depends on the games service.
                Assert.That(modify.tbBGGID.Text, [Is].Empty)
                modify.cabinetA.Checked = True
                modify.shelf1.Checked = True
                ' Saving still reaches the database while the service is down.
                Assert.That(MessageFrom(Sub() modify.Button40.PerformClick()), [Is].EqualTo("Game updated successfully."))
                Assert.That(Row("zz Test Offline")(0), [Is].EqualTo("A1"))
                Assert.That(modify.Visible, [Is].False)

                Forms.frmModifyLocations.Show()
                ' Opened again during the outage, the modify screen's game list is empty.
                Assert.That(Forms.frmModifyLocations.ComboBox1.Items, [Is].Empty)
            End Sub)
    End Sub

    <Test>
    Public Sub AddNewGameRefusesAnEmptyNameAndSavesANamedGameThatModifyThenLists()
        Dim add As frmAddNewGame = Forms.frmAddNewGame
        add.Show()
        Assert.That(MessageFrom(Sub() add.btnSave.PerformClick()), [Is].EqualTo("Please enter a game name."))
        Assert.That(add.Visible)

        add.TextBox1.Text = "zz Test Added"
        add.tbBGGID.Text = "822"
        Assert.That(MessageFrom(Sub() add.btnSave.PerformClick()), [Is].EqualTo("Game added successfully."))
        ' The new row has an empty shelf and, with no barcode captured, an empty barcode.
        Assert.That(Row("zz Test Added"), [Is].EqualTo({"", "822", ""}))

        Dim modify As frmModifyLocations = Forms.frmModifyLocations
        modify.Show()
        ' Modify lists the game even without a shelf, unlike the kiosk.
        Assert.That(modify.ComboBox1.Items.Cast(Of String)(), Has.Member("zz Test Added"))
    End Sub
End Class
