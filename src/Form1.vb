''' <summary>
''' Shows a background photo or video under a 5-by-5 grid of cover panels, which are hidden one at a
''' time by clicking a tile or its number box, or by a timer that uncovers them in a clockwise
''' inward spiral. The same 25 panels are indexed twice: panels holds them in grid order for sizing
''' and layout, and panelsm holds them in spiral order for the timer; tt holds each tile's number
''' box. Tile size is two track bar values times 8. The grid is laid out by chaining each panel off
''' its left or upper neighbour, so only panel 1's position is stored, and the arrow buttons shift
''' every tile together and save that position in My.Settings. Load fills the arrays before any
''' sizing, layout or timer code runs, since all of them index these arrays.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Number box of each tile, indexed 1 to 25 like panels; slot 0 stays empty and is never read.
    ''' </summary>
    Private tt(25) As TextBox
    ''' <summary>
    ''' Cover panels in grid reading order, so indexes 1-5 are the top row, 6 starts the second row
    ''' and 25 is bottom right.
    ''' </summary>
    Private panels(25) As Panel
    ''' <summary>
    ''' The same panels reordered into the path the timer follows: along the top row, down the right
    ''' column, back along the bottom, up the left, then inward, ending at the centre tile Panel13.
    ''' </summary>
    Private panelsm(25) As Panel
    ''' <summary>
    ''' 1-based position in panelsm of the next tile the timer will try to hide; Button1 and the
    ''' timer's stop paths reset it to 1 so the next run starts at the corner again.
    ''' </summary>
    Private panelcnt As Integer = 1

    'タイマーイベント
    Private Sub TimerEventProcessor(ByVal myObject As Object,
                                    ByVal myEventArgs As EventArgs) _
                                    Handles Timer1.Tick
        ' Each tick hides at most one tile, walking panelsm in order. If the tile at panelcnt is
        ' already hidden, for example clicked away by hand, the loop scans forward for the next
        ' visible one in the same tick, so already hidden tiles cost no extra ticks.
        Dim cnt As Integer
        Dim i As Integer
        ' panelcnt becomes 26 once the tile at index 25 has been hidden, so the following tick
        ' stops the timer and rewinds.
        If panelcnt > 25 Then
            Timer1.Stop()
            panelcnt = 1
            Return
        End If
        'タイマーイベントごとにパネルの表示切替
        If panelsm(panelcnt).Visible = True Then
            panelsm(panelcnt).Visible = False
            panelcnt = panelcnt + 1
        Else
            ' Example: panelcnt = 3 with panelsm(3) already hidden and panelsm(4) visible gives
            ' cnt = 4; the loop hides panelsm(4) at i = 4 and sets panelcnt to 5.
            cnt = panelcnt + 1
            For i = cnt To 25
                If panelsm(i).Visible = True Then
                    panelsm(i).Visible = False
                    panelcnt = i + 1
                    Exit For
                End If
            Next
            ' i is 26 when the scan ran out without finding a visible tile, so nothing is left to
            ' uncover. With cnt >= 25 the scan could reach index 25 at most, so no tile remains
            ' after this tick in either case.
            If cnt >= 25 OrElse i > 25 Then
                Timer1.Stop()
                panelcnt = 1
            End If
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' When this changes the box, its CheckedChanged handler shows the picture box and hides
        ' the player before the tiles are sized below.
        CheckBox1.Checked = True  'フォームサイズが変わる前に背景を表示
        ' With autoStart off, assigning axWmp.URL in the file picker loads a video without playing
        ' it; playback waits for btn動画再生.
        axWmp.settings.autoStart = False '自動で再生するかを設定
        axWmp.uiMode = "none"  '再生画面にコントローラを付けないの
        'パネル配列セット
        panels(1) = Panel1
        panels(2) = Panel2
        panels(3) = Panel3
        panels(4) = Panel4
        panels(5) = Panel5
        panels(6) = Panel6
        panels(7) = Panel7
        panels(8) = Panel8
        panels(9) = Panel9
        panels(10) = Panel10
        panels(11) = Panel11
        panels(12) = Panel12
        panels(13) = Panel13
        panels(14) = Panel14
        panels(15) = Panel15
        panels(16) = Panel16
        panels(17) = Panel17
        panels(18) = Panel18
        panels(19) = Panel19
        panels(20) = Panel20
        panels(21) = Panel21
        panels(22) = Panel22
        panels(23) = Panel23
        panels(24) = Panel24
        panels(25) = Panel25
        '丸く全開用パネル配列セット
        panelsm(1) = Panel1
        ' The order of these assignments is the order in which TimerEventProcessor uncovers the
        ' tiles.
        panelsm(2) = Panel2
        panelsm(3) = Panel3
        panelsm(4) = Panel4
        panelsm(5) = Panel5
        panelsm(6) = Panel10
        panelsm(7) = Panel15
        panelsm(8) = Panel20
        panelsm(9) = Panel25
        panelsm(10) = Panel24
        panelsm(11) = Panel23
        panelsm(12) = Panel22
        panelsm(13) = Panel21
        panelsm(14) = Panel16
        panelsm(15) = Panel11
        panelsm(16) = Panel6
        panelsm(17) = Panel7
        panelsm(18) = Panel8
        panelsm(19) = Panel9
        panelsm(20) = Panel14
        panelsm(21) = Panel19
        panelsm(22) = Panel18
        panelsm(23) = Panel17
        panelsm(24) = Panel12
        panelsm(25) = Panel13


        'テキストボックス配列セット
        tt(1) = TextBox1
        tt(2) = TextBox2
        tt(3) = TextBox3
        tt(4) = TextBox4
        tt(5) = TextBox5
        tt(6) = TextBox6
        tt(7) = TextBox7
        tt(8) = TextBox8
        tt(9) = TextBox9
        tt(10) = TextBox10
        tt(11) = TextBox11
        tt(12) = TextBox12
        tt(13) = TextBox13
        tt(14) = TextBox14
        tt(15) = TextBox15
        tt(16) = TextBox16
        tt(17) = TextBox17
        tt(18) = TextBox18
        tt(19) = TextBox19
        tt(20) = TextBox20
        tt(21) = TextBox21
        tt(22) = TextBox22
        tt(23) = TextBox23
        tt(24) = TextBox24
        tt(25) = TextBox25

        'マイセッティングを反映
        TrackBar横.Value = My.Settings.TrackBar横
        ' The track bars are restored first because both Button3_Click and パネル位置 read them to size
        ' the tiles.
        TrackBar縦.Value = My.Settings.TrackBar縦
        ' Button3's click sizes the tiles and chains them off panel 1's current spot; パネル位置 then
        ' repeats the sizing and moves the whole grid to the saved panel 1 position.
        Button3.PerformClick()
        パネル位置()

    End Sub

    'Button全閉
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Covers the whole background again by showing every tile, whether it was hidden by a
        ' click or by the timer.
        Panel1.Visible = True
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = True
        Panel7.Visible = True
        Panel8.Visible = True
        Panel9.Visible = True
        Panel10.Visible = True
        Panel11.Visible = True
        Panel12.Visible = True
        Panel13.Visible = True
        Panel14.Visible = True
        Panel15.Visible = True
        Panel16.Visible = True
        Panel17.Visible = True
        Panel18.Visible = True
        Panel19.Visible = True
        Panel20.Visible = True
        Panel21.Visible = True
        Panel22.Visible = True
        Panel23.Visible = True
        Panel24.Visible = True
        Panel25.Visible = True
        ' Without this reset a later spiral run would resume from wherever a stopped run left off
        ' instead of from the first corner.
        panelcnt = 1

    End Sub
    'パネルクリックイベント
    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel1.Click
        ' sender is typed Object, so visible is resolved at run time to the clicked panel's
        ' Visible property; each of these 25 handlers hides only its own tile.
        sender.visible = False
    End Sub

    Private Sub Panel2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel2.Click
        sender.visible = False
    End Sub

    Private Sub Panel3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel3.Click
        sender.visible = False
    End Sub

    Private Sub Panel4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel4.Click
        sender.visible = False
    End Sub

    Private Sub Panel5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel5.Click
        sender.visible = False
    End Sub

    Private Sub Panel6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel6.Click
        sender.visible = False
    End Sub

    Private Sub Panel7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel7.Click
        sender.visible = False
    End Sub

    Private Sub Panel8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel8.Click
        sender.visible = False
    End Sub

    Private Sub Panel9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel9.Click
        sender.visible = False
    End Sub

    Private Sub Panel10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel10.Click
        sender.visible = False
    End Sub

    Private Sub Panel11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel11.Click
        sender.visible = False
    End Sub

    Private Sub Panel12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel12.Click
        sender.visible = False
    End Sub

    Private Sub Panel13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel13.Click
        sender.visible = False
    End Sub

    Private Sub Panel14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel14.Click
        sender.visible = False
    End Sub

    Private Sub Panel15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel15.Click
        sender.visible = False
    End Sub

    Private Sub Panel16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel16.Click
        sender.visible = False
    End Sub

    Private Sub Panel17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel17.Click
        sender.visible = False
    End Sub

    Private Sub Panel18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel18.Click
        sender.visible = False
    End Sub

    Private Sub Panel19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel19.Click
        sender.visible = False
    End Sub

    Private Sub Panel20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel20.Click
        sender.visible = False
    End Sub

    Private Sub Panel21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel21.Click
        sender.visible = False
    End Sub

    Private Sub Panel22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel22.Click
        sender.visible = False
    End Sub

    Private Sub Panel23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel23.Click
        sender.visible = False
    End Sub

    Private Sub Panel24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel24.Click
        sender.visible = False
    End Sub

    Private Sub Panel25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel25.Click
        sender.visible = False
    End Sub
    'テキストクリックイベント
    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox1.Click
        ' Clicking a tile's number box hides the tile with the same number, giving the same result
        ' as clicking the panel itself.
        Panel1.Visible = False
    End Sub

    Private Sub TextBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox2.Click
        Panel2.Visible = False
    End Sub

    Private Sub TextBox3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox3.Click
        Panel3.Visible = False
    End Sub

    Private Sub TextBox4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox4.Click
        Panel4.Visible = False
    End Sub

    Private Sub TextBox5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox5.Click
        Panel5.Visible = False
    End Sub

    Private Sub TextBox6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox6.Click
        Panel6.Visible = False
    End Sub

    Private Sub TextBox7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox7.Click
        Panel7.Visible = False
    End Sub

    Private Sub TextBox8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox8.Click
        Panel8.Visible = False
    End Sub

    Private Sub TextBox9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox9.Click
        Panel9.Visible = False
    End Sub

    Private Sub TextBox10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox10.Click
        Panel10.Visible = False
    End Sub

    Private Sub TextBox11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox11.Click
        Panel11.Visible = False
    End Sub

    Private Sub TextBox12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox12.Click
        Panel12.Visible = False
    End Sub

    Private Sub TextBox13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox13.Click
        Panel13.Visible = False
    End Sub

    Private Sub TextBox14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox14.Click
        Panel14.Visible = False
    End Sub

    Private Sub TextBox15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox15.Click
        Panel15.Visible = False
    End Sub

    Private Sub TextBox16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox16.Click
        Panel16.Visible = False
    End Sub

    Private Sub TextBox17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox17.Click
        Panel17.Visible = False
    End Sub

    Private Sub TextBox18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox18.Click
        Panel18.Visible = False
    End Sub

    Private Sub TextBox19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox19.Click
        Panel19.Visible = False
    End Sub

    Private Sub TextBox20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox20.Click
        Panel20.Visible = False
    End Sub

    Private Sub TextBox21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox21.Click
        Panel21.Visible = False
    End Sub

    Private Sub TextBox22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox22.Click
        Panel22.Visible = False
    End Sub

    Private Sub TextBox23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox23.Click
        Panel23.Visible = False
    End Sub

    Private Sub TextBox24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox24.Click
        Panel24.Visible = False
    End Sub

    Private Sub TextBox25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox25.Click
        Panel25.Visible = False
    End Sub
    '丸く全開ボタン
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click

        ' Only starts the timer; TimerEventProcessor does the hiding and stops the timer itself
        ' when the spiral is done.
        Timer1.Start()

    End Sub
    'チェック変更（写真）
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckBox1 (photo) and CheckBox2 (video) are kept opposite: each handler sets the other
        ' box to the inverse value. The chain ends because assigning a CheckBox the value it
        ' already has raises no CheckedChanged.
        If CheckBox1.Checked Then
            PictureBox1.Visible = True

            axWmp.Visible = False
            ' When CheckBox2 was checked, clearing it runs its handler, which hides the play and
            ' pause buttons; this branch relies on that and does not hide them itself.
            CheckBox2.Checked = False
        Else
            CheckBox2.Checked = True
        End If
    End Sub
    'チェック変更（動画）
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            PictureBox1.Visible = False

            axWmp.Visible = True
            CheckBox1.Checked = False
            ' Play and pause act only on the player, so they appear only in video mode.
            btn動画再生.Visible = True
            btn動画停止.Visible = True
        Else
            CheckBox1.Checked = True
            btn動画再生.Visible = False
            btn動画停止.Visible = False
        End If

    End Sub


    'Button背景選択
    Private Sub btnファイル選択_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnファイル選択.Click

        ' The chosen file goes to the picture box in photo mode or to the player in video mode,
        ' and its full path is saved in My.Settings.filepass; here the saved path only sets the
        ' folder the dialog opens in next time.
        Dim ofd As New OpenFileDialog()
        If My.Settings.filepass <> "" Then ofd.InitialDirectory = IO.Path.GetDirectoryName(My.Settings.filepass)

        ofd.FilterIndex = 2

        ofd.Title = "設定するファイルを選択してください"

        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing does not change how relative paths resolve elsewhere.
        ofd.RestoreDirectory = True

        ofd.CheckFileExists = True

        ofd.CheckPathExists = True


        ' Cancelling the dialog leaves both the saved path and the current background unchanged.
        If ofd.ShowDialog() = DialogResult.OK Then

            Console.WriteLine(ofd.FileName)

            My.Settings.filepass = ofd.FileName
            My.Settings.Save()

            ' The photo check box picks the target: ImageLocation loads the image by path,
            ' otherwise the player gets the file as its URL and waits for play.
            If (CheckBox1.Checked) Then
                PictureBox1.ImageLocation = ofd.FileName

            Else
                axWmp.URL = ofd.FileName
            End If
        End If
        ofd.Dispose()

    End Sub
    '動画再生ボタン
    Private Sub btn動画再生_Click(sender As Object, e As EventArgs) Handles btn動画再生.Click
        ' Plays whatever URL was last assigned in the file picker.
        axWmp.Ctlcontrols.play()

    End Sub
    '動画停止ボタン
    Private Sub btn動画停止_Click(sender As Object, e As EventArgs) Handles btn動画停止.Click

        ' Pause keeps the current position, so the next play resumes instead of restarting.
        axWmp.Ctlcontrols.pause()
    End Sub
    'サイズ変更ボタン
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Resizes every tile from the track bars and lays the grid out again relative to panel 1's
        ' current position, leaving panel 1 where it is. The track bar values are saved so Load
        ' can restore them.
        Dim sizeh, sizew As Integer
        ' Each track bar step is 8 pixels: TrackBar横 = 9 gives tiles 72 pixels wide.
        sizew = TrackBar横.Value * 8
        sizeh = TrackBar縦.Value * 8

        My.Settings.TrackBar縦 = TrackBar縦.Value
        My.Settings.TrackBar横 = TrackBar横.Value
        My.Settings.Save()
        'パネルサイズ変更             
        For i = 1 To 25
            panels(i).Size = New Size(sizew, sizeh)
            ' Only the height picks the number box layout. Example: TrackBar縦 = 7 gives sizeh 56,
            ' the 51-70 band, so the box sits at (15, 20) with a 16-point font. Heights under 10
            ' and heights over 80 both take Case Else.
            Select Case sizeh
                Case 71 To 80
                    tt(i).Location = New Point(19, 26)
                    tt(i).Size = New Size(40, 32)
                    tt(i).Font = New Font("MS UI Gothic", 24)
                Case 51 To 70
                    tt(i).Location = New Point(15, 20)
                    tt(i).Size = New Size(30, 28)
                    tt(i).Font = New Font("MS UI Gothic", 16)
                Case 31 To 50
                    tt(i).Location = New Point(10, 10)
                    tt(i).Size = New Size(20, 20)
                    tt(i).Font = New Font("MS UI Gothic", 12)
                Case 10 To 30
                    tt(i).Location = New Point(5, 5)
                    tt(i).Size = New Size(14, 18)
                    tt(i).Font = New Font("MS UI Gothic", 10)
                Case Else
                    tt(i).Location = New Point(1, 1)
                    tt(i).Size = New Size(10, 12)
                    tt(i).Font = New Font("MS UI Gothic", 8)
            End Select
        Next

        '位置調整
        For j = 2 To 5
            ' Tiles 2-5 of a row each go one tile width right of the tile before; the first tile
            ' of each later row goes one tile height below the first tile of the row above, so the
            ' whole grid follows panel 1.
            panels(j).Location = New Point(panels(j - 1).Location.X + sizew, panels(j - 1).Location.Y())
        Next
        panels(6).Location = New Point(panels(1).Location.X(), panels(1).Location.Y() + sizeh)
        For j = 7 To 10
            panels(j).Location = New Point(panels(j - 1).Location.X + sizew, panels(j - 1).Location.Y())
        Next
        panels(11).Location = New Point(panels(6).Location.X(), panels(6).Location.Y() + sizeh)
        For j = 12 To 15
            panels(j).Location = New Point(panels(j - 1).Location.X + sizew, panels(j - 1).Location.Y())
        Next
        panels(16).Location = New Point(panels(11).Location.X(), panels(11).Location.Y() + sizeh)
        For j = 17 To 20
            panels(j).Location = New Point(panels(j - 1).Location.X + sizew, panels(j - 1).Location.Y())
        Next
        panels(21).Location = New Point(panels(16).Location.X(), panels(16).Location.Y() + sizeh)
        For j = 22 To 25
            panels(j).Location = New Point(panels(j - 1).Location.X + sizew, panels(j - 1).Location.Y())
        Next

    End Sub
    'button上
    Private Sub btn上_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn上.Click
        ' Moves every tile up 1 pixel together so the grid keeps its shape, then saves panel 1's
        ' position, the only position パネル位置 needs to rebuild the layout at the next start.
        For i = 1 To 25
            panels(i).Location = New Point(panels(i).Location.X, (panels(i).Location.Y - 1))
        Next
        My.Settings.パネル１位置x = panels(1).Location.X()
        My.Settings.パネル１位置y = panels(1).Location.Y()
        My.Settings.Save()

    End Sub
    'button下
    Private Sub btn下_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn下.Click
        ' Same as btn上, 1 pixel down; saving after each step means the last position survives a
        ' restart.
        For i = 1 To 25
            panels(i).Location = New Point((panels(i).Location.X), (panels(i).Location.Y + 1))
        Next
        My.Settings.パネル１位置x = panels(1).Location.X()
        My.Settings.パネル１位置y = panels(1).Location.Y()
        My.Settings.Save()

    End Sub
    Private Sub btn左_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn左.Click
        ' Same as btn上, 1 pixel left.
        For i = 1 To 25
            panels(i).Location = New Point((panels(i).Location.X - 1), (panels(i).Location.Y))
        Next
        My.Settings.パネル１位置x = panels(1).Location.X()
        My.Settings.パネル１位置y = panels(1).Location.Y()
        My.Settings.Save()

    End Sub
    Private Sub btn右_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn右.Click
        ' Same as btn上, 1 pixel right.
        For i = 1 To 25
            panels(i).Location = New Point((panels(i).Location.X + 1), (panels(i).Location.Y))
        Next
        My.Settings.パネル１位置x = panels(1).Location.X()
        My.Settings.パネル１位置y = panels(1).Location.Y()
        My.Settings.Save()

    End Sub
    '位置配置調整
    Private Sub パネル位置()
        ' Same sizing as Button3_Click, but every position is rebuilt from the saved panel 1
        ' position instead of the current one. Sizing must come first because the layout loop
        ' reads each neighbour's Size.
        Dim sizeh As Integer, sizew As Integer
        Dim row, column As Integer
        sizew = TrackBar横.Value * 8    'パネルは一辺を8で設定
        sizeh = TrackBar縦.Value * 8
        My.Settings.TrackBar縦 = TrackBar縦.Value
        My.Settings.TrackBar横 = TrackBar横.Value
        My.Settings.Save()
        'パネルサイズ変更             '文字、数字は大きさに応じて調整
        For i = 1 To 25
            panels(i).Size = New Size(sizew, sizeh)
            Select Case sizeh
                Case 71 To 80
                    tt(i).Location = New Point(19, 26)
                    tt(i).Size = New Size(40, 32)
                    tt(i).Font = New Font("MS UI Gothic", 24)
                Case 51 To 70
                    tt(i).Location = New Point(15, 20)
                    tt(i).Size = New Size(30, 28)
                    tt(i).Font = New Font("MS UI Gothic", 16)
                Case 31 To 50
                    tt(i).Location = New Point(10, 10)
                    tt(i).Size = New Size(20, 20)
                    tt(i).Font = New Font("MS UI Gothic", 12)
                Case 10 To 30
                    tt(i).Location = New Point(5, 5)
                    tt(i).Size = New Size(14, 18)
                    tt(i).Font = New Font("MS UI Gothic", 10)
                Case Else
                    tt(i).Location = New Point(1, 1)
                    tt(i).Size = New Size(10, 12)
                    tt(i).Font = New Font("MS UI Gothic", 8)
            End Select
        Next
        ' The loop has to run in ascending order, because each tile is placed from tile i - 1 or i
        ' - 5, which this loop has already positioned.
        For i = 1 To 25
            ' column is i Mod 5, so column 1 marks the first tile of each grid row (1, 6, 11, 16,
            ' 21) and column 0 marks the fifth. row is i \ 5, and it is 0 with column 1 only for
            ' tile 1. For example, i = 11 gives row 2, column 1 and goes under tile 6, while i = 15
            ' gives column 0 and goes right of tile 14.
            row = i \ 5
            column = i Mod 5
            Select Case column
                Case 1
                    Select Case row
                        Case 0
                            panels(i).Location = New Point(My.Settings.パネル１位置x, My.Settings.パネル１位置y)
                        Case Else
                            ' Example: a saved position of (40, 30) with 64-pixel tiles puts tile
                            ' 2 at (104, 30) and tile 6 at (40, 94).
                            panels(i).Location = New Point(panels(i - 5).Location.X, (panels(i - 5).Location.Y + panels(i - 5).Size.Height))
                    End Select
                Case Else
                    panels(i).Location = New Point((panels(i - 1).Location.X) + panels(i - 1).Size.Width, panels(i - 1).Location.Y)
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Holding the button repeats the move: the timer runs from mouse down to mouse up, and each
    ''' tick fires ten clicks, moving the grid 10 pixels. The normal click on release adds one more
    ''' pixel.
    ''' </summary>
    Private Sub btn上_MouseDown(sender As Object, e As MouseEventArgs) Handles btn上.MouseDown
        Timer上.Start()
    End Sub

    Private Sub btn上_MouseUp(sender As Object, e As MouseEventArgs) Handles btn上.MouseUp
        Timer上.Stop()
    End Sub
    Private Sub Timer上_Tick(sender As Object, e As EventArgs) Handles Timer上.Tick
        ' PerformClick runs btn上_Click, so each of the ten steps also saves the settings.
        For i = 1 To 10
            btn上.PerformClick()
        Next

    End Sub
    ''' <summary>
    ''' Same press-and-hold repeat as btn上, for moving down.
    ''' </summary>
    Private Sub btn下_MouseDown(sender As Object, e As MouseEventArgs) Handles btn下.MouseDown
        Timer下.Start()
    End Sub

    Private Sub btn下_MouseUp(sender As Object, e As MouseEventArgs) Handles btn下.MouseUp
        Timer下.Stop()
    End Sub
    Private Sub Timer下_Tick(sender As Object, e As EventArgs) Handles Timer下.Tick
        ' Ten 1-pixel moves per tick, as with Timer上.
        For i = 1 To 10
            btn下.PerformClick()
        Next

    End Sub
    ''' <summary>
    ''' Same press-and-hold repeat as btn上, for moving left.
    ''' </summary>
    Private Sub btn左_MouseDown(sender As Object, e As MouseEventArgs) Handles btn左.MouseDown
        Timer左.Start()
    End Sub

    Private Sub btn左_MouseUp(sender As Object, e As MouseEventArgs) Handles btn左.MouseUp
        Timer左.Stop()
    End Sub
    Private Sub Timer左_Tick(sender As Object, e As EventArgs) Handles Timer左.Tick
        For i = 1 To 10
            btn左.PerformClick()
        Next

    End Sub
    ''' <summary>
    ''' Same press-and-hold repeat as btn上, for moving right.
    ''' </summary>
    Private Sub btn右_MouseDown(sender As Object, e As MouseEventArgs) Handles btn右.MouseDown
        Timer右.Start()
    End Sub

    Private Sub btn右_MouseUp(sender As Object, e As MouseEventArgs) Handles btn右.MouseUp
        Timer右.Stop()
    End Sub
    Private Sub Timer右_Tick(sender As Object, e As EventArgs) Handles Timer右.Tick
        ' Ten 1-pixel moves per tick, each saved to My.Settings by btn右_Click.
        For i = 1 To 10
            btn右.PerformClick()
        Next

    End Sub
End Class
