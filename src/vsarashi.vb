<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class vsarashi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers onto it and detaches them from the old control.
    ''' </summary>
    Friend WithEvents bo1 As System.Windows.Forms.PictureBox
    Friend WithEvents bo2 As System.Windows.Forms.PictureBox
    Friend WithEvents bo3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Holds the number of silver cans knocked down this round, as text; go_Tick reads it with Val,
    ''' adds one and uses the new number to pick which ten square to colour.
    ''' </summary>
    Friend WithEvents point As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers can update these
    ''' labels directly. Ticks never overlap, but a slow handler stalls painting and clicks until it
    ''' returns.
    ''' </summary>
    Friend WithEvents go1 As System.Windows.Forms.Timer
    Friend WithEvents mato1 As System.Windows.Forms.Label
    Friend WithEvents mato2 As System.Windows.Forms.Label
    Friend WithEvents mato3 As System.Windows.Forms.Label
    Friend WithEvents mato4 As System.Windows.Forms.Label
    Friend WithEvents mato5 As System.Windows.Forms.Label
    Friend WithEvents mato6 As System.Windows.Forms.Label
    Friend WithEvents mato7 As System.Windows.Forms.Label
    Friend WithEvents mato8 As System.Windows.Forms.Label
    Friend WithEvents mato9 As System.Windows.Forms.Label
    Friend WithEvents mato10 As System.Windows.Forms.Label
    Friend WithEvents mato11 As System.Windows.Forms.Label
    Friend WithEvents mato12 As System.Windows.Forms.Label
    Friend WithEvents mato13 As System.Windows.Forms.Label
    Friend WithEvents mato14 As System.Windows.Forms.Label
    Friend WithEvents mato15 As System.Windows.Forms.Label
    Friend WithEvents mato16 As System.Windows.Forms.Label
    Friend WithEvents mato17 As System.Windows.Forms.Label
    Friend WithEvents mato18 As System.Windows.Forms.Label
    Friend WithEvents ten1 As System.Windows.Forms.Label
    Friend WithEvents ten2 As System.Windows.Forms.Label
    Friend WithEvents ten3 As System.Windows.Forms.Label
    Friend WithEvents ten4 As System.Windows.Forms.Label
    Friend WithEvents ten5 As System.Windows.Forms.Label
    Friend WithEvents ten6 As System.Windows.Forms.Label
    Friend WithEvents ten7 As System.Windows.Forms.Label
    Friend WithEvents ten8 As System.Windows.Forms.Label
    Friend WithEvents ten9 As System.Windows.Forms.Label
    Friend WithEvents ten10 As System.Windows.Forms.Label
    Friend WithEvents ten11 As System.Windows.Forms.Label
    Friend WithEvents ten12 As System.Windows.Forms.Label
    Friend WithEvents ten13 As System.Windows.Forms.Label
    Friend WithEvents ten14 As System.Windows.Forms.Label
    Friend WithEvents ten15 As System.Windows.Forms.Label
    Friend WithEvents ten16 As System.Windows.Forms.Label
    Friend WithEvents ten17 As System.Windows.Forms.Label
    Friend WithEvents ten18 As System.Windows.Forms.Label
    Friend WithEvents st As System.Windows.Forms.Label
    Friend WithEvents rten18 As System.Windows.Forms.Label
    Friend WithEvents rten17 As System.Windows.Forms.Label
    Friend WithEvents rten16 As System.Windows.Forms.Label
    Friend WithEvents rten15 As System.Windows.Forms.Label
    Friend WithEvents rten14 As System.Windows.Forms.Label
    Friend WithEvents rten13 As System.Windows.Forms.Label
    Friend WithEvents rten12 As System.Windows.Forms.Label
    Friend WithEvents rten11 As System.Windows.Forms.Label
    Friend WithEvents rten10 As System.Windows.Forms.Label
    Friend WithEvents rten9 As System.Windows.Forms.Label
    Friend WithEvents rten8 As System.Windows.Forms.Label
    Friend WithEvents rten7 As System.Windows.Forms.Label
    Friend WithEvents rten6 As System.Windows.Forms.Label
    Friend WithEvents rten5 As System.Windows.Forms.Label
    Friend WithEvents rten4 As System.Windows.Forms.Label
    Friend WithEvents rten3 As System.Windows.Forms.Label
    Friend WithEvents rten2 As System.Windows.Forms.Label
    Friend WithEvents rten1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Counts red cans knocked down this round in the same way, picking rten squares; last_Tick
    ''' scores each at twice the silver rate.
    ''' </summary>
    Friend WithEvents rpoint As System.Windows.Forms.Label
    Friend WithEvents ido As System.Windows.Forms.Timer
    ''' <summary>
    ''' Holds the current round, 1 to 5, as text; last_Tick joins it to "rou" to find the label that
    ''' receives that round's score.
    ''' </summary>
    Friend WithEvents rou As System.Windows.Forms.Label
    Friend WithEvents rou1 As System.Windows.Forms.Label
    Friend WithEvents rou2 As System.Windows.Forms.Label
    Friend WithEvents rou3 As System.Windows.Forms.Label
    Friend WithEvents rou4 As System.Windows.Forms.Label
    Friend WithEvents rou5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the title, then the Perfect banner; its Tag keeps the title text from Start so
    ''' re_Click can put it back.
    ''' </summary>
    Friend WithEvents pa As System.Windows.Forms.Label
    ''' <summary>
    ''' pat2 and pat1 are Protected Friend, not Friend like the other fields, so forms derived from
    ''' this one can also reach them. Narrowing them would cut off that access.
    ''' </summary>
    Protected Friend WithEvents pat2 As System.Windows.Forms.Timer
    Protected Friend WithEvents pat1 As System.Windows.Forms.Timer
    Friend WithEvents round1 As System.Windows.Forms.Label
    Friend WithEvents round2 As System.Windows.Forms.Label
    Friend WithEvents round3 As System.Windows.Forms.Label
    Friend WithEvents round4 As System.Windows.Forms.Label
    Friend WithEvents round5 As System.Windows.Forms.Label
    Friend WithEvents total2 As System.Windows.Forms.Label
    Friend WithEvents total1 As System.Windows.Forms.Label
    Friend WithEvents go2 As System.Windows.Forms.Timer
    Friend WithEvents go3 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Holds the sideways step, in pixels per tick, of the ball in flight; one value serves all
    ''' three balls because only one flies at a time.
    ''' </summary>
    Friend WithEvents hoko As System.Windows.Forms.Label
    Friend WithEvents components As System.ComponentModel.IContainer
    Friend WithEvents total3 As System.Windows.Forms.Label
    Friend WithEvents last As System.Windows.Forms.Timer
    Friend WithEvents last2 As System.Windows.Forms.Timer
    Friend WithEvents re As System.Windows.Forms.Label
    Friend WithEvents n1 As System.Windows.Forms.Label
    Friend WithEvents n2 As System.Windows.Forms.Label
    Friend WithEvents n3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents setu As System.Windows.Forms.Label
    Friend WithEvents yonde As System.Windows.Forms.Label
    ''' <summary>
    ''' pd1 to pd5 are the pool of player pictures; kaishi marks each one "1" when free and "0" once
    ''' it is handed to a ball.
    ''' </summary>
    Friend WithEvents pd5 As System.Windows.Forms.PictureBox
    Friend WithEvents pd4 As System.Windows.Forms.PictureBox
    Friend WithEvents pd3 As System.Windows.Forms.PictureBox
    Friend WithEvents pd2 As System.Windows.Forms.PictureBox
    Friend WithEvents pd1 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents p1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Indexed by k - 1 for the chosen pd k, so the names must stay in the same order as pd1 to
    ''' pd5.
    ''' </summary>
    Private namae() As String = {"アイバくん", "マツモトくん", "ニノミヤくん", "オオノくん", "サクライくん"}

    Private Sub st_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles st.Click
        ' Saves the title text before a Perfect can overwrite pa; re_Click writes it back.
        pa.Tag = pa.Text
        miseru(True)
        kaishi()
        ido.Start()
    End Sub

    'True: the cans, squares, players and balls; False: the title screen.
    Private Sub miseru(ByVal v As Boolean)
        ' Me.Controls(name) returns Nothing for an unknown name, so every numbered control used
        ' here must exist under exactly that name.
        For i As Integer = 1 To 18
            Me.Controls("mato" & i).Visible = v
            Me.Controls("ten" & i).Visible = v
            Me.Controls("rten" & i).Visible = v
        Next
        For i As Integer = 1 To 3
            Me.Controls("p" & i).Visible = v
            Me.Controls("n" & i).Visible = v
            Me.Controls("bo" & i).Visible = v
        Next
        pa.Visible = Not v
        st.Visible = Not v
        yonde.Visible = Not v
        setu.Visible = Not v
    End Sub

    Private Sub kaishi()
        Randomize()
        For i As Integer = 1 To 18
            Me.Controls("mato" & i).Visible = True
            ' Tag "1" marks a can still standing; go_Tick only hits cans with that Tag and sets it
            ' to "0", so a fallen can is never counted twice.
            Me.Controls("mato" & i).Tag = "1"
            Me.Controls("mato" & i).BackColor = Color.Silver
            Me.Controls("ten" & i).BackColor = Color.White
            Me.Controls("rten" & i).BackColor = Color.White
        Next
        ' Draws until three different cans are red: Rnd is below 1, so Int(Rnd() * 18 + 1) is 1 to
        ' 18 (0.99 gives 18.82, so 18), and a draw that lands on an already red can is repeated
        ' rather than counted.
        Dim aka As Integer = 0
        Do While aka < 3
            Dim m As Control = Me.Controls("mato" & Int(Rnd() * 18 + 1))
            If m.BackColor <> Color.Red Then
                m.BackColor = Color.Red
                aka += 1
            End If
        Loop
        point.Text = "0"
        rpoint.Text = "0"
        For i As Integer = 1 To 5
            Me.Controls("pd" & i).Tag = "1"
        Next
        For i As Integer = 1 To 3
            Dim b As Control = Me.Controls("bo" & i)
            ' On the first round Tag is empty, so the ball's designed position is stored there;
            ' every later round moves the ball back to that stored Point.
            If b.Tag Is Nothing Then b.Tag = b.Location
            b.Location = b.Tag
            b.Visible = True
            Dim k As Integer
            ' Redraws 1 to 5 until it hits a free picture; with five pictures and three balls a
            ' free one always remains, so the three players always differ.
            Do
                k = Int(Rnd() * 5 + 1)
            Loop Until Me.Controls("pd" & k).Tag = "1"
            Me.Controls("pd" & k).Tag = "0"
            ' The player picture gets the same Image object as the pd it came from.
            Me.Controls("p" & i).BackgroundImage = Me.Controls("pd" & k).BackgroundImage
            Me.Controls("n" & i).Text = namae(k - 1)
        Next
    End Sub

    Private Sub ido_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ido.Tick
        For i As Integer = 1 To 18
            Dim m As Control = Me.Controls("mato" & i)
            ' Fallen, hidden cans move too; with a client width of 400, a can at Left 399 goes to
            ' 402, passes the edge and restarts just out of sight on the left.
            m.Left += 3
            If m.Left > Me.ClientSize.Width Then m.Left = -m.Width
        Next
    End Sub

    Private Sub bo_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bo1.MouseClick, bo2.MouseClick, bo3.MouseClick
        ' While any ball is in flight, clicks on the others are ignored.
        If go1.Enabled Or go2.Enabled Or go3.Enabled Then Exit Sub
        ' The step is the click's distance from the ball's centre, halved with integer division:
        ' for a 40 pixel ball, X 0 gives (0 - 20) \ 2 = -10, left, X 39 gives 9, right, and the
        ' centre gives 0.
        hoko.Text = (e.X - sender.Width \ 2) \ 2
        If sender Is bo1 Then go1.Start()
        If sender Is bo2 Then go2.Start()
        If sender Is bo3 Then go3.Start()
    End Sub

    Private Sub go_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles go1.Tick, go2.Tick, go3.Tick
        Dim b As Control = IIf(sender Is go1, bo1, IIf(sender Is go2, bo2, bo3))
        b.Top -= 10
        b.Left += Val(hoko.Text)
        For i As Integer = 1 To 18
            Dim m As Control = Me.Controls("mato" & i)
            ' A hit needs a standing can whose rectangle overlaps the ball's; the ball keeps
            ' flying afterwards and can knock down more cans on later ticks.
            If m.Tag = "1" And m.Bounds.IntersectsWith(b.Bounds) Then
                m.Visible = False
                m.Tag = "0"
                If m.BackColor = Color.Red Then
                    ' The incremented count names the square to colour, so the first red hit fills
                    ' rten1, the second rten2, and so on.
                    rpoint.Text = Val(rpoint.Text) + 1
                    Me.Controls("rten" & rpoint.Text).BackColor = Color.Red
                Else
                    point.Text = Val(point.Text) + 1
                    Me.Controls("ten" & point.Text).BackColor = Color.Silver
                End If
                ' Checked after each hit, so it fires on the very can that brings the total to 18.
                If zenbu() Then
                    pa.Text = "パーフェクト"
                    pa.Visible = True
                    ' pat1 blinks the banner and pat2 ends the blink, leaving it hidden.
                    pat1.Start()
                    pat2.Start()
                End If
            End If
        Next
        ' The ball is done once it is wholly above the form or wholly past either side; the bottom
        ' is not checked because balls only climb.
        If b.Bottom < 0 Or b.Right < 0 Or b.Left > Me.ClientSize.Width Then
            sender.Stop()
            b.Visible = False
            ' Used balls stay hidden, so only the last of the three to finish starts the round's
            ' scoring.
            If Not (bo1.Visible Or bo2.Visible Or bo3.Visible) Then last.Start()
        End If
    End Sub

    'All 18 cans of the round have fallen: a Perfect.
    Private Function zenbu() As Boolean
        Return Val(point.Text) + Val(rpoint.Text) = 18
    End Function

    Private Sub pat1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat1.Tick
        pa.Visible = Not pa.Visible
    End Sub

    Private Sub pat2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat2.Tick
        ' Fires once: stops both timers and leaves the banner hidden, whichever state the blink
        ' was in.
        pat1.Stop()
        pat2.Stop()
        pa.Visible = False
    End Sub

    Private Sub last_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles last.Tick
        last.Stop()
        ' 10 points a silver can and 20 a red: 4 silver and 1 red give 40 + 20 = 60; a Perfect, 15
        ' silver and 3 red, gives 150 + 60 + 50 = 260.
        Dim ten As Integer = Val(point.Text) * 10 + Val(rpoint.Text) * 20
        If zenbu() Then ten += 50
        Me.Controls("rou" & rou.Text).Text = ten
        ' Rounds 1 to 4 advance and rebuild the cans and balls at once; after round 5 the cans
        ' stop and last2 shows the total.
        If Val(rou.Text) < 5 Then
            rou.Text = Val(rou.Text) + 1
            kaishi()
        Else
            ido.Stop()
            last2.Start()
        End If
    End Sub

    Private Sub last2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles last2.Tick
        last2.Stop()
        ' Val of a blank round label is 0, so empty rounds add nothing; Format pads to three
        ' digits, so 20 + 10 + 30 shows as "060".
        total2.Text = Format(Val(rou1.Text) + Val(rou2.Text) + Val(rou3.Text) + Val(rou4.Text) + Val(rou5.Text), "000")
        total1.Visible = True
        total2.Visible = True
        total3.Visible = True
        re.Visible = True
    End Sub

    Private Sub re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles re.Click
        ' Blanks all five round scores and returns to round 1, so the next Start begins a fresh
        ' game.
        For i As Integer = 1 To 5
            Me.Controls("rou" & i).Text = ""
        Next
        total1.Visible = False
        total2.Visible = False
        total3.Visible = False
        re.Visible = False
        rou.Text = "1"
        ' Restores the title text saved by st_Click, replacing any Perfect banner.
        pa.Text = pa.Tag
        miseru(False)
    End Sub

    Private Sub yonde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yonde.Click
        setu.Visible = Not setu.Visible
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' A missing key gives Nothing, which VB's = treats as equal to "", so a missing or blank
        ' SiteUrl makes the link do nothing.
        Dim url As String = System.Configuration.ConfigurationManager.AppSettings("SiteUrl")
        If url = "" Then Exit Sub
        'Mono's shell execute does not hand an address on to xdg-open, so it is named there.
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", url) Else Process.Start(url)
    End Sub
End Class
