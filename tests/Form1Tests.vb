' The jobs of ../shared/JOBS.md, each through a shown Form1 or My.Application, then the rules they
' rest on. Settings live in the folder that the test command gives XDG_DATA_HOME.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The tests drive a shown Form1 the way a user would: they click buttons, raise protected
    ''' event raisers through reflection, tick timers by hand and answer the file dialog from a
    ''' timer, then check tile bounds, visibility and saved settings. Each test gets settings reset
    ''' to their defaults and its own temporary folder, and Dispose closes every form that Open made
    ''' and deletes that folder. Tiles form a 5-by-5 grid numbered row by row from the top left, and
    ''' Spiral is the order in which the tests expect an open round to hide them.
    ''' </summary>
    Private Shared ReadOnly Spiral As Integer() = {1, 2, 3, 4, 5, 10, 15, 20, 25, 24, 23, 22, 21, 16, 11, 6, 7, 8, 9, 14, 19, 18, 17, 12, 13}
    Private ReadOnly opened As New List(Of Form1)
    ''' <summary>
    ''' A random name under the temp path, so each test's photo and video files stay apart.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        My.Settings.Reset()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In opened
            form.Dispose()
        Next
        Directory.Delete(folder, True)
    End Sub

    Private Function Open() As Form1
        Dim form As New Form1()
        opened.Add(form)
        ' Show runs the form's Load before any tile is looked at.
        form.Show()
        Return form
    End Function

    Private Shared Function Tile(form As Form1, i As Integer) As Panel
        Return CType(form.Controls("Panel" & i), Panel)
    End Function

    Private Shared Function Hidden(form As Form1) As Integer()
        ' Returns the hidden tile numbers in ascending order, for example {7, 12}.
        Return Enumerable.Range(1, 25).Where(Function(i) Not Tile(form, i).Visible).ToArray()
    End Function

    ' Calls a control's or timer's own protected event raiser, as a click, a mouse button or a tick does.
    Private Shared Sub Raise(target As Object, method As String, ParamArray args As Object())
        ' args must fit the raiser's one parameter, for example EventArgs.Empty for OnClick or
        ' MouseEventArgs for OnMouseDown.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Private Shared Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ' Clicks ファイル選択 and, in the open dialog, types fileName and presses Open, or presses Cancel for Nothing.
    Private Shared Sub ChooseFile(form As Form1, fileName As String)
        ' The click on the button below opens the dialog modally and blocks until it closes, so
        ' the answer has to come from this timer, which ticks inside the dialog's message loop.
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                ' The dialog may not be open on the first tick, so the timer just waits for the
                ' next one.
                If dialog Is Nothing Then Return
                ' Stopped first, so no later tick answers a second time.
                answer.Stop()
                If fileName Is Nothing Then
                    CType(dialog.CancelButton, Button).PerformClick()
                Else
                    dialog.ActiveControl.Text = fileName
                    CType(dialog.AcceptButton, Button).PerformClick()
                End If
            End Sub
        answer.Start()
        form.btnファイル選択.PerformClick()
        ' Reached only after the dialog has closed.
        answer.Dispose()
    End Sub

    Private Shared Sub AssertGrid(form As Form1, x As Integer, y As Integer, width As Integer, height As Integer)
        For i = 1 To 25
            ' For tile 7 at (20, 30) with 40 by 24 tiles: column 6 Mod 5 = 1 and row 6 \ 5 = 1, so
            ' it sits at (60, 54).
            Assert.Equal(New Rectangle(x + ((i - 1) Mod 5) * width, y + ((i - 1) \ 5) * height, width, height), Tile(form, i).Bounds)
        Next
    End Sub

    <Fact>
    Public Sub Start_LaysOutTheNumberedTilesFromTheSavedSizeAndPlace()
        My.Settings.TrackBar横 = 5
        My.Settings.TrackBar縦 = 3
        My.Settings.パネル１位置x = 20
        My.Settings.パネル１位置y = 30
        Dim form = Open()
        ' Each trackbar step is 8 pixels: 5 steps give a width of 40 and 3 steps give a height of
        ' 24.
        AssertGrid(form, 20, 30, 40, 24)
        For i = 1 To 25
            Assert.Equal(CStr(i), Tile(form, i).Controls(0).Text)
        Next
        Assert.True(form.CheckBox1.Checked)
        Assert.True(form.PictureBox1.Visible)
        Assert.False(form.axWmp.Visible)
    End Sub

    <Fact>
    Public Sub FirstStart_ClearsAndSavesTheFlag()
        My.Settings.初回起動 = True
        Raise(My.Application, "OnStartup", New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({})))
        ' Reload rereads the stored settings, so the flag must have been saved and not just
        ' changed in memory.
        My.Settings.Reload()
        Assert.False(My.Settings.初回起動)
    End Sub

    <Fact>
    Public Sub Click_HidesTheTileOnItsColourOrItsNumber()
        Dim form = Open()
        Raise(Tile(form, 7), "OnClick", EventArgs.Empty)
        Raise(form.TextBox12, "OnClick", EventArgs.Empty)
        Assert.Equal({7, 12}, Hidden(form))
    End Sub

    <Fact>
    Public Sub CloseAll_ShowsEveryTileAndRestartsTheSpiral()
        Dim form = Open()
        form.Button2.PerformClick()
        ' Two ticks hide tiles 1 and 2, and the click hides 20.
        Tick(form.Timer1)
        Tick(form.Timer1)
        Raise(Tile(form, 20), "OnClick", EventArgs.Empty)
        form.Button1.PerformClick()
        Assert.Empty(Hidden(form))
        Tick(form.Timer1)
        ' Tile 1 comes first again, so the round started over instead of going on at tile 3.
        Assert.Equal({1}, Hidden(form))
    End Sub

    <Fact>
    Public Sub OpenRound_HidesOneTileATickInSpiralOrderThenStops()
        Dim form = Open()
        form.Button2.PerformClick()
        Assert.Equal(300, form.Timer1.Interval)
        For n = 1 To 25
            Assert.True(form.Timer1.Enabled)
            Tick(form.Timer1)
            Assert.Equal(Spiral.Take(n).OrderBy(Function(i) i), Hidden(form))
        Next
        ' One tick past the 25th finds nothing left to hide and turns the timer off.
        Tick(form.Timer1)
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Photo_ShowsTheChosenImageAndSavesItsPathAndACancelKeepsIt()
        Dim image = Path.Combine(folder, "photo.png")
        Using bitmap As New Bitmap(40, 30)
            bitmap.Save(image, Imaging.ImageFormat.Png)
        End Using
        Dim form = Open()
        ChooseFile(form, Nothing)
        Assert.Null(form.PictureBox1.Image)
        ChooseFile(form, image)
        Assert.Equal(New Size(40, 30), form.PictureBox1.Image.Size)
        Assert.Equal(PictureBoxSizeMode.Zoom, form.PictureBox1.SizeMode)
        My.Settings.Reload()
        Assert.Equal(image, My.Settings.filepass)
        ChooseFile(form, Nothing)
        Assert.Equal(New Size(40, 30), form.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub Video_LoadsWaitingThenPlaysAndPausesUntilPhotoIsCheckedAgain()
        Dim video = Path.Combine(folder, "clip.mp4")
        ' Sixty-four zero bytes are enough, because the player stub never decodes the file.
        File.WriteAllBytes(video, New Byte(63) {})
        Dim form = Open()
        form.CheckBox2.Checked = True
        Assert.False(form.CheckBox1.Checked)
        Assert.True(form.axWmp.Visible AndAlso form.btn動画再生.Visible AndAlso form.btn動画停止.Visible)
        Assert.False(form.PictureBox1.Visible)
        ChooseFile(form, video)
        Assert.Equal(video, form.axWmp.URL)
        ' The stub shows waiting only when settings.autoStart is False, so the form has turned
        ' autoplay off before loading.
        Assert.Equal("clip.mp4 (waiting)", form.axWmp.Text)
        form.btn動画再生.PerformClick()
        Assert.Equal("clip.mp4 (playing)", form.axWmp.Text)
        form.btn動画停止.PerformClick()
        Assert.Equal("clip.mp4 (paused)", form.axWmp.Text)
        form.CheckBox1.Checked = True
        Assert.False(form.axWmp.Visible OrElse form.btn動画再生.Visible OrElse form.btn動画停止.Visible OrElse form.CheckBox2.Checked)
        Assert.True(form.PictureBox1.Visible)
    End Sub

    <Fact>
    Public Sub TileSize_ResizesFromTileOneAndComesBackAtTheNextStart()
        Dim form = Open()
        ' One click moves the grid one pixel to the right, from x 13 to 14.
        form.btn右.PerformClick()
        form.TrackBar横.Value = 6
        form.TrackBar縦.Value = 4
        form.Button3.PerformClick()
        AssertGrid(form, 14, 8, 48, 32)
        My.Settings.Reload()
        AssertGrid(Open(), 14, 8, 48, 32)
    End Sub

    <Fact>
    Public Sub Arrows_MoveTheGridOnePixelAClickAndTenATickWhileHeld()
        Dim form = Open()
        form.btn右.PerformClick()
        AssertGrid(form, 14, 8, 80, 80)
        ' Raising only MouseDown and MouseUp produces no click, so the one tick accounts for the
        ' whole 10-pixel move, from y 8 to 18.
        Raise(form.btn下, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal(300, form.Timer下.Interval)
        Tick(form.Timer下)
        Raise(form.btn下, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.False(form.Timer下.Enabled)
        AssertGrid(form, 14, 18, 80, 80)
        My.Settings.Reload()
        AssertGrid(Open(), 14, 18, 80, 80)
    End Sub

    <Theory>
    <InlineData(10, 19, 26, 24)>
    <InlineData(8, 15, 20, 16)>
    <InlineData(5, 10, 10, 12)>
    <InlineData(3, 5, 5, 10)>
    <InlineData(1, 1, 1, 8)>
    Public Sub TileSize_PlacesAndSizesTheNumberByTileHeight(steps As Integer, x As Integer, y As Integer, points As Single)
        Dim form = Open()
        form.TrackBar縦.Value = steps
        form.Button3.PerformClick()
        For i = 1 To 25
            Dim number = Tile(form, i).Controls(0)
            Assert.Equal(New Point(x, y), number.Location)
            Assert.Equal(points, number.Font.Size)
        Next
    End Sub

    <Theory>
    <InlineData(New Integer() {10, 15}, 6, 20, True)>
    <InlineData(New Integer() {12}, 24, 13, False)>
    <InlineData(New Integer() {12, 13}, 24, 0, False)>
    Public Sub OpenRound_SkipsTilesClickedAwayAndStopsAfterTheLast(clicked As Integer(), ticks As Integer, lastHidden As Integer, running As Boolean)
        Dim form = Open()
        For Each i In clicked
            Raise(Tile(form, i), "OnClick", EventArgs.Empty)
        Next
        form.Button2.PerformClick()
        For n = 1 To ticks - 1
            Tick(form.Timer1)
        Next
        ' Built before the last tick: what is hidden now plus the tile that tick should hide.
        Dim expected = Hidden(form).Concat({lastHidden}).Where(Function(i) i > 0).OrderBy(Function(i) i).ToArray()
        Tick(form.Timer1)
        Assert.Equal(expected, Hidden(form))
        Assert.Equal(running, form.Timer1.Enabled)
    End Sub
End Class
