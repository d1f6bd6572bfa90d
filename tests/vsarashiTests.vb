'Each test drives the form as the program creates it, raising its controls' and timers' events
'through their own On methods instead of waiting for clicks and real time.
Public Class vsarashiTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own fresh
    ''' form, shown here and disposed afterwards.
    ''' </summary>
    Private f As New vsarashi

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    Private Shared Sub Raise(ByVal target As Object, ByVal name As String, ByVal e As EventArgs)
        ' Finds the protected On method by name and invokes it, so the handlers run at once on the
        ' test thread, whether or not a timer is enabled.
        target.GetType().GetMethod("On" & name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    Private Shared Sub Click(ByVal target As Object)
        Raise(target, "Click", EventArgs.Empty)
    End Sub

    Private Shared Sub Tick(ByVal target As Object)
        Raise(target, "Tick", EventArgs.Empty)
    End Sub

    Private Shared Sub ClickBall(ByVal ball As Control, ByVal x As Integer)
        ' X is the click's position within the ball, which sets the flight direction; the Y of 10
        ' is not read by the form.
        Raise(ball, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, x, 10, 0))
    End Sub

    'Puts a can just above a ball, where the ball's next step touches it.
    Private Shared Sub AboveBall(ByVal can As Control, ByVal ball As Control)
        ' The 5 pixel gap is less than the ball's 10 pixel climb, so one straight tick makes them
        ' overlap; the can stays put because ido is never ticked here.
        can.Location = New Point(ball.Left, ball.Top - can.Height - 5)
    End Sub

    Private Function RedCans() As List(Of Control)
        RedCans = New List(Of Control)
        For i As Integer = 1 To 18
            If f.Controls("mato" & i).BackColor = Color.Red Then RedCans.Add(f.Controls("mato" & i))
        Next
    End Function

    <Fact>
    Sub Opens_on_the_title_screen()
        Assert.True(f.pa.Visible And f.st.Visible And f.yonde.Visible And f.setu.Visible)
        Assert.Equal("Start", f.st.Text)
        Assert.Equal("読んでね", f.yonde.Text)
        Assert.Equal("Round5", f.round5.Text)
        Assert.Equal("Simple Game Site", f.LinkLabel1.Text)
        Assert.NotNull(f.Icon)
        Assert.NotNull(f.bo1.BackgroundImage)
        Assert.False(f.mato1.Visible Or f.bo1.Visible)
    End Sub

    <Fact>
    Sub Start_shows_the_game_and_begins_round_one()
        ' Same order as the form's names, so each player's name is checked against the picture it
        ' was drawn with.
        Dim names() As String = {"アイバくん", "マツモトくん", "ニノミヤくん", "オオノくん", "サクライくん"}
        Click(f.st)
        Assert.False(f.pa.Visible Or f.st.Visible Or f.yonde.Visible Or f.setu.Visible)
        Assert.True(f.ido.Enabled)
        For i As Integer = 1 To 18
            Assert.True(f.Controls("mato" & i).Visible And f.Controls("mato" & i).Tag = "1")
            Assert.True(f.Controls("ten" & i).Visible And f.Controls("rten" & i).Visible)
        Next
        Assert.Equal(3, RedCans.Count)
        Dim drawn As New List(Of Integer)
        For i As Integer = 1 To 3
            Assert.True(f.Controls("p" & i).Visible And f.Controls("n" & i).Visible And f.Controls("bo" & i).Visible)
            For k As Integer = 1 To 5
                ' Matches by reference to find which pd each player picture was copied from.
                If f.Controls("pd" & k).BackgroundImage Is f.Controls("p" & i).BackgroundImage Then
                    drawn.Add(k)
                    Assert.Equal(names(k - 1), f.Controls("n" & i).Text)
                End If
            Next
        Next
        Assert.Equal(3, drawn.Distinct.Count)
    End Sub

    <Fact>
    Sub Cans_move_right_and_come_in_again_at_the_left()
        Click(f.st)
        Dim x As Integer = f.mato2.Left
        ' One pixel inside the edge, so the next 3 pixel step passes it and wraps the can.
        f.mato1.Left = f.ClientSize.Width - 1
        Tick(f.ido)
        Assert.Equal(x + 3, f.mato2.Left)
        Assert.Equal(-f.mato1.Width, f.mato1.Left)
    End Sub

    <Fact>
    Sub A_click_left_or_right_of_a_ball_sends_it_that_way_and_the_others_wait()
        Click(f.st)
        ClickBall(f.bo1, 0)
        Assert.True(f.go1.Enabled)
        Assert.True(Val(f.hoko.Text) < 0)
        ' Ignored because go1 is still running; stopping go1 by hand frees the next click.
        ClickBall(f.bo2, f.bo2.Width - 1)
        Assert.False(f.go2.Enabled)
        f.go1.Stop()
        ClickBall(f.bo2, f.bo2.Width - 1)
        Assert.True(f.go2.Enabled)
        Assert.True(Val(f.hoko.Text) > 0)
    End Sub

    <Fact>
    Sub A_flying_ball_knocks_down_silver_and_red_cans_and_goes_on()
        Click(f.st)
        Dim red As Control = f.mato1
        Dim silver As Control = f.mato2
        ' Colours are set by hand because kaishi picks the red cans at random.
        red.BackColor = Color.Red
        silver.BackColor = Color.Silver
        AboveBall(red, f.bo1)
        AboveBall(silver, f.bo1)
        ' A click at the centre gives a step of 0, so the ball climbs straight into both cans.
        ClickBall(f.bo1, f.bo1.Width \ 2)
        Tick(f.go1)
        Assert.False(red.Visible Or silver.Visible)
        Assert.True(red.Tag = "0" And silver.Tag = "0")
        Assert.Equal("1", f.point.Text)
        Assert.Equal("1", f.rpoint.Text)
        Assert.NotEqual(Color.White, f.ten1.BackColor)
        Assert.Equal(Color.White, f.ten2.BackColor)
        Assert.Equal(Color.Red, f.rten1.BackColor)
        Assert.Equal(Color.White, f.rten2.BackColor)
        Assert.True(f.go1.Enabled And f.bo1.Visible)
    End Sub

    <Fact>
    Sub A_ball_stops_when_it_leaves_at_the_top_or_a_side_and_the_third_starts_last()
        Click(f.st)
        ClickBall(f.bo1, f.bo1.Width \ 2)
        ' Bottom sits at 5, so the next 10 pixel climb takes it below zero.
        f.bo1.Top = 5 - f.bo1.Height
        Tick(f.go1)
        Assert.False(f.go1.Enabled Or f.bo1.Visible)
        ClickBall(f.bo2, f.bo2.Width - 1)
        ' With a rightward step, the ball's Left passes the client width on the next tick.
        f.bo2.Left = f.ClientSize.Width
        Tick(f.go2)
        Assert.False(f.go2.Enabled Or f.bo2.Visible)
        ' Two balls are gone but the third is still showing, so scoring waits.
        Assert.False(f.last.Enabled)
        ClickBall(f.bo3, 0)
        ' Right is 0, so the leftward step takes it past the left edge.
        f.bo3.Left = -f.bo3.Width
        Tick(f.go3)
        Assert.False(f.go3.Enabled Or f.bo3.Visible)
        Assert.True(f.last.Enabled)
    End Sub

    <Fact>
    Sub The_last_can_to_fall_is_Perfect_and_adds_50()
        Click(f.st)
        ' Every can but one red one counts as fallen, and 15 + 2 hits are already recorded, so
        ' this hit is the 18th.
        For i As Integer = 1 To 18
            f.Controls("mato" & i).Tag = "0"
        Next
        Dim can As Control = RedCans(0)
        can.Tag = "1"
        f.point.Text = "15"
        f.rpoint.Text = "2"
        AboveBall(can, f.bo1)
        ClickBall(f.bo1, f.bo1.Width \ 2)
        Tick(f.go1)
        Assert.Equal("パーフェクト", f.pa.Text)
        Assert.True(f.pa.Visible And f.pat1.Enabled And f.pat2.Enabled)
        Tick(f.pat1)
        Assert.False(f.pa.Visible)
        Tick(f.pat2)
        Assert.False(f.pa.Visible Or f.pat1.Enabled Or f.pat2.Enabled)
        Tick(f.last)
        ' 15 silver and 3 red with the bonus: 150 + 60 + 50.
        Assert.Equal("260", f.rou1.Text)
    End Sub

    <Fact>
    Sub A_round_scores_10_a_silver_and_20_a_red_can_and_the_next_begins()
        Click(f.st)
        Dim home As Point = f.bo1.Location
        ' Stands for 4 silver hits and 1 red: 40 + 20 = 60.
        f.point.Text = "4"
        f.rpoint.Text = "1"
        f.mato1.Tag = "0"
        f.mato1.Visible = False
        ' Moves and hides the ball so the test can see kaishi put it back home and show it.
        f.bo1.Top = 0
        f.bo1.Visible = False
        ' Raising Tick directly runs the handler even though last was never started; it still ends
        ' disabled.
        Tick(f.last)
        Assert.False(f.last.Enabled)
        Assert.Equal("60", f.rou1.Text)
        Assert.Equal("2", f.rou.Text)
        Assert.Equal("0", f.point.Text)
        Assert.True(f.mato1.Visible And f.mato1.Tag = "1" And f.bo1.Visible)
        Assert.Equal(home, f.bo1.Location)
    End Sub

    <Fact>
    Sub The_fifth_round_leads_to_the_total_of_all_five()
        Click(f.st)
        f.rou2.Text = "20"
        f.rou4.Text = "10"
        ' Round 5 with 3 silver hits scores 30, and the total is 0 + 20 + 0 + 10 + 30 = 60, padded
        ' to "060".
        f.rou.Text = "5"
        f.point.Text = "3"
        Tick(f.last)
        Assert.Equal("30", f.rou5.Text)
        Assert.False(f.ido.Enabled)
        Assert.True(f.last2.Enabled)
        Tick(f.last2)
        Assert.False(f.last2.Enabled)
        Assert.Equal("060", f.total2.Text)
        Assert.True(f.total1.Visible And f.total2.Visible And f.total3.Visible And f.re.Visible)
    End Sub

    <Fact>
    Sub Reset_clears_the_game_and_Start_plays_again()
        ' Captured before Start, because re_Click must bring back this exact title.
        Dim title As String = f.pa.Text
        Click(f.st)
        f.rou.Text = "5"
        f.rou1.Text = "50"
        Tick(f.last2)
        Click(f.re)
        Assert.Equal("", f.rou1.Text)
        Assert.Equal("1", f.rou.Text)
        Assert.False(f.total2.Visible Or f.re.Visible Or f.mato1.Visible Or f.ten1.Visible Or f.p1.Visible Or f.bo1.Visible)
        Assert.Equal(title, f.pa.Text)
        Assert.True(f.pa.Visible And f.st.Visible And f.yonde.Visible And f.setu.Visible)
        Click(f.st)
        Assert.True(f.mato1.Visible And f.ido.Enabled)
    End Sub

    <Fact>
    Sub Yonde_hides_and_shows_the_rules()
        Click(f.yonde)
        Assert.False(f.setu.Visible)
        Click(f.yonde)
        Assert.True(f.setu.Visible)
    End Sub

    <Fact>
    Sub The_site_link_hands_SiteUrl_to_the_browser()
        ' Builds a throwaway xdg-open script in a fresh temp directory and puts it first on PATH,
        ' so the form's Unix branch runs the script instead of a browser.
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim opener As String = IO.Path.Combine(dir, "xdg-open")
        IO.Directory.CreateDirectory(dir)
        ' The script writes its first argument to u and then renames it to url, so the file
        ' appears only once it is complete.
        IO.File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & dir & "/u"" && mv """ & dir & "/u"" """ & dir & "/url""" & vbLf)
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Process.Start(New ProcessStartInfo("chmod", "+x " & opener) With {.UseShellExecute = False}).WaitForExit()
        Raise(f.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0)))
        ' The launch does not wait for the script, so this polls up to 50 times at 100 ms, five
        ' seconds in all.
        For i As Integer = 1 To 50
            If IO.File.Exists(dir & "/url") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Passes only when the SiteUrl setting holds this address and the test runs on Unix, where
        ' xdg-open is called.
        Assert.Equal("http://localhost/vsarashi", IO.File.ReadAllText(dir & "/url").Trim())
    End Sub
End Class
