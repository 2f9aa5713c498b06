Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the main menu as a user does: Form1 is shown, its buttons are clicked, and the
''' screen that opens is found in Application.OpenForms.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own Form1,
    ''' shown by the constructor before any button is pressed.
    ''' </summary>
    Private ReadOnly Menu As New Form1()

    Public Sub New()
        Menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first because closing a form removes it from
        ' Application.OpenForms, which must not change while it is being enumerated; this closes
        ' the menu and any screen a test opened.
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
    End Sub

    Private Shared Sub Press(form As Form, text As String)
        ' Single throws if no button, or more than one, has this caption, so a renamed or
        ' duplicated caption fails the test; only the form's direct child controls are searched.
        form.Controls.OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
    End Sub

    Private Function VisibleButtons() As String()
        ' Hidden buttons are dropped and the captions are sorted, so assertions don't depend on
        ' the order the controls were added.
        Return Menu.Controls.OfType(Of Button)().Where(Function(b) b.Visible).Select(Function(b) b.Text).OrderBy(Function(t) t).ToArray()
    End Function

    Private Function Open(Of T As Form)(menuButton As String) As T
        ' The menu buttons are shown only after Start, as the first test checks, so Start is
        ' pressed before the requested button.
        Press(Menu, "Press Start To Continue")
        Press(Menu, menuButton)
        ' Fails unless the click left exactly one open form of type T.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub StartShowsTheMenuAndReturnRestoresTheStartState()
        Press(Menu, "Press Start To Continue")
        ' The expected captions are in alphabetical order because VisibleButtons sorts them.
        Assert.Equal({"Maps", "Press Start To Return", "Scheduled Practices", "Settings", "Tactics/Strategies"}, VisibleButtons())
        Press(Menu, "Press Start To Return")
        Assert.Equal({"Press Start To Continue"}, VisibleButtons())
    End Sub

    <Fact>
    Public Sub ScheduledPracticesOpensWithItsTwoLines()
        ' Controls is looked up by control name, so a renamed list box makes this cast yield
        ' Nothing and the test fails on Items.
        Dim lines = CType(Open(Of Practices)("Scheduled Practices").Controls("ListBox1"), ListBox).Items
        Assert.Equal(2, lines.Count)
        Assert.StartsWith("As of right now, there are no practices scheduled.", CStr(lines(0)))
    End Sub

    <Fact>
    Public Sub MapsOpensWithTheMapsAndTheirGametypes()
        Dim lines = CType(Open(Of Maps)("Maps").Controls("ListBox1"), ListBox).Items.Cast(Of String)().ToList()
        Assert.Equal(18, lines.Count)
        Assert.Contains("Beaver Creek", lines)
        Assert.Contains("Lockout - MLG FFA , MLG 1 Flag", lines)
    End Sub

    <Fact>
    Public Sub SettingsOpensWithOneRootAndSixGroupsOfOptions()
        Dim tree = CType(Open(Of Settings)("Settings").Controls("TreeView1"), TreeView)
        Assert.Equal("MLG 2006", tree.Nodes.Cast(Of TreeNode)().Single().Text)
        ' Unlike VisibleButtons, this keeps the tree's own order, so the six groups must appear in
        ' exactly this sequence.
        Assert.Equal({"Match Options", "Player Options", "Team Options", "Slayer Options", "Vehicle Options", "Equipment Options"},
                     tree.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
    End Sub

    ''' <summary>
    ''' Runs a Tactics test with the Pics folder beside the running executable (Application.StartupPath, as the
    ''' screen reads it), and removes the folder afterwards if the test made it.
    ''' </summary>
    Private Shared Sub InPicsFolder(test As Action(Of String))
        Dim pics = Path.Combine(Application.StartupPath, "Pics")
        ' Only a folder this helper created is deleted; Directory.Delete without the recursive
        ' flag throws on a non-empty folder, so the test must remove its own files first.
        Dim madeFolder = Not Directory.Exists(pics)
        Directory.CreateDirectory(pics)
        Try
            test(pics)
        Finally
            If madeFolder Then Directory.Delete(pics)
        End Try
    End Sub

    ''' <summary>
    ''' Puts one picture of each kind into the Pics folder, named so that path order (bmp, jpg, png)
    ''' differs from the order the kinds are listed in; each is told by its width.
    ''' </summary>
    <Fact>
    Public Sub TacticsStepsThroughThePicturesInPathOrder()
        InPicsFolder(
            Sub(pics)
                Dim files = {"1.bmp", "2.jpg", "3.png"}.Select(Function(name) Path.Combine(pics, name)).ToArray()
                Dim formats = {ImageFormat.Bmp, ImageFormat.Jpeg, ImageFormat.Png}
                Try
                    For i = 0 To 2
                        ' Widths come out as 10, 20 and 30, so a shown width of 20 means 2.jpg is
                        ' on screen; Using releases the bitmap so the file isn't left locked.
                        Using picture As New Bitmap(10 * (i + 1), 10)
                            picture.Save(files(i), formats(i))
                        End Using
                    Next
                    Dim screen = Open(Of Tactics)("Tactics/Strategies")
                    Dim shown = CType(screen.Controls("PictureBox1"), PictureBox)
                    Dim previous = screen.Controls("Button1"), following = screen.Controls("Button2")
                    ' Width and both Enabled flags are boxed into one array so all three are
                    ' compared at once: on the first picture only the following button is on.
                    Assert.Equal({10, False, True}, {shown.Image.Width, previous.Enabled, following.Enabled})
                    Press(screen, "Next")
                    Assert.Equal({20, True, True}, {shown.Image.Width, previous.Enabled, following.Enabled})
                    Press(screen, "Next")
                    ' On the last picture the following button is off; the two Previous presses
                    ' then return to the first picture and its start state.
                    Assert.Equal({30, True, False}, {shown.Image.Width, previous.Enabled, following.Enabled})
                    Press(screen, "Previous")
                    Press(screen, "Previous")
                    Assert.Equal({10, False, True}, {shown.Image.Width, previous.Enabled, following.Enabled})
                Finally
                    ' Runs even if a step fails, so the folder made by InPicsFolder is empty when
                    ' it is deleted; File.Delete does not throw for a file that was never saved.
                    For Each picturePath In files
                        File.Delete(picturePath)
                    Next
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub TacticsWithAnEmptyPicsFolderShowsNothingAndBothButtonsOff()
        InPicsFolder(
            Sub(pics)
                Dim screen = Open(Of Tactics)("Tactics/Strategies")
                ' With no pictures, no image is loaded and neither button can be used.
                Assert.Null(CType(screen.Controls("PictureBox1"), PictureBox).Image)
                Assert.False(screen.Controls("Button1").Enabled)
                Assert.False(screen.Controls("Button2").Enabled)
            End Sub)
    End Sub
End Class
