''' <summary>
''' Drives the form as a player does: it is created and shown as the program shows its main form,
''' the slots get Click and MouseEnter/MouseLeave through the controls, and the form's own timers
''' fire while messages are pumped.
''' </summary>
Public Class GameTests

    Private Shared ReadOnly Tracks As String() = {"lo_010", "lo_030", "lo_037", "dangeon12", "lo_039", "lo_007", "lo_024"}

    Private Shared ReadOnly Taunts As String() = {"そこだよ！", "いいのかな？", "当たりだ！", "きわどいぞ！", "やめとけ！",
        "セーフ？", "いいよみだ！", "これで終わりだな！", "そこはないだろ！", "やっぱりきたか！", "迷ってるな！", "今日はいい日だ！",
        "予定とおりだ！", "勝負どころだ！", "本当に？", "違う違う！", "運がいいねえ！", "聞いてないぞ！", "最悪だ！", "早く押せ！"}

    ''' <summary>Pumps messages until the condition holds; False once the time runs out.</summary>
    Private Shared Function PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 15) As Boolean
        ' The deadline is fixed once, so a condition that never holds returns False after about
        ' the given seconds; with seconds = 0 the condition gets only one check before False.
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > stopAt Then Return False
            ' DoEvents lets the form's Windows Forms timers tick on this thread between checks,
            ' and the short sleep keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Raises a control's event as the mouse does, through its protected On... method.</summary>
    Private Shared Sub Raise(control As Control, name As String)
        ' Looks up the method on Control itself, because OnClick, OnMouseEnter and OnMouseLeave
        ' are protected there. A misspelt name makes GetMethod return Nothing and the Invoke
        ' throw.
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>A player can only click a slot that shows and is enabled.</summary>
    Private Shared Sub ClickSlot(form As kurohige, slot As Integer)
        Dim waku = form.Controls("waku" & slot)
        ' Slots stay disabled while an animation from the last click runs, so the click must wait
        ' until the slot is enabled again.
        Assert.True(PumpUntil(Function() waku.Enabled))
        Assert.True(waku.Visible)
        Raise(waku, "OnClick")
    End Sub

    Private Shared Function Slots(form As kurohige) As IEnumerable(Of Control)
        ' Covers waku0 through waku19; a missing name would yield Nothing and fail the callers'
        ' assertions.
        Return Enumerable.Range(0, 20).Select(Function(n) form.Controls("waku" & n))
    End Function

    ''' <summary>The main form as My.Application creates it in OnCreateMainForm, shown.</summary>
    Private Shared Function Started() As kurohige
        Dim form = Global.kurohige.My.MyProject.Forms.kurohige
        form.Show()
        ' Pending messages are handled before the test reads the form.
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub Start_PicksLosingSlotTrackAndBackground()
        Using form = Started()
            ' Label1 holds the losing slot number, so 0 to 19 matches the twenty waku controls.
            Assert.InRange(CInt(form.Label1.Text), 0, 19)
            Assert.Contains(form.Label6.Text, Tracks)
            Dim stores = {form.p0, form.p1, form.p2, form.p3, form.p4, form.p5, form.p6}
            Assert.Contains(form.BackgroundImage, stores.Select(Function(p) p.BackgroundImage))
            Assert.Equal("0", form.tokuten.Text)
            ' The readme that Label4_Click hands to the desktop.
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, "読んでねkurohige.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub SafeSlot_StabsScoresAndUnlocksAfterGe()
        Using form = Started()
            ' Picks a slot next to the losing one that is never equal to it: losing 19 gives (19 +
            ' 1) Mod 20 = 0.
            Dim slot = (CInt(form.Label1.Text) + 1) Mod 20
            ClickSlot(form, slot)

            Assert.True(form.Controls("ken" & slot).Visible)
            Assert.False(form.Controls("waku" & slot).Visible)
            Assert.Equal("1", form.tokuten.Text)
            ' Right after a stab every slot is locked, so a second click can't start before the
            ' animation ends.
            Assert.All(Slots(form), Sub(w) Assert.False(w.Enabled))

            ' The slots reopen only once ge has switched itself off.
            Assert.True(PumpUntil(Function() Not form.ge.Enabled))
            Assert.All(Slots(form), Sub(w) Assert.True(w.Enabled))
            Assert.False(form.ten.Enabled)
            Assert.Equal("0", form.hige.Tag)
            Assert.Same(form.hige3.Image, form.hige.Image)
        End Using
    End Sub

    <Fact>
    Public Sub LosingSlot_PirateJumpsAndRankShows()
        Using form = Started()
            ' Top is saved first because a jump shows up as a smaller Top, with y growing
            ' downward.
            Dim top = form.hige.Top
            ClickSlot(form, CInt(form.Label1.Text))
            Assert.All(Slots(form), Sub(w) Assert.False(w.Enabled))

            Assert.True(PumpUntil(Function() form.tobi.Enabled))
            Assert.True(PumpUntil(Function() form.hige.Top < top))
            Assert.True(PumpUntil(Function() form.keka.Visible))
            Assert.True(form.keka2.Visible)
            Assert.Equal("レギュラーランクです", form.keka2.Text)
            Assert.False(form.par.Visible)
            Assert.All(Slots(form), Sub(w) Assert.False(w.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub PerfectRound_ShowsScrollingBannerAndBlinkingScore()
        Using form = Started()
            Dim losing = CInt(form.Label1.Text)
            ' All 19 safe slots are clicked first and the losing slot last, which yields the score
            ' of 20 checked below.
            For slot = 0 To 19
                If slot <> losing Then ClickSlot(form, slot)
            Next
            ClickSlot(form, losing)
            Assert.Equal("20", form.tokuten.Text)

            Assert.True(PumpUntil(Function() form.par.Visible))
            Dim left = form.par.Left
            ' A falling Left means the banner scrolls leftward; tokuten turning invisible is then
            ' taken as the score blinking.
            Assert.True(PumpUntil(Function() form.par.Left < left))
            Assert.True(PumpUntil(Function() Not form.tokuten.Visible))
            Assert.True(PumpUntil(Function() form.keka.Visible))
            Assert.Equal("パーフェクトです", form.keka2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Hover_ShowsTauntAndHidesIt()
        Using form = Started()
            Dim waku = form.Controls("waku7")
            Raise(waku, "OnMouseEnter")
            Assert.True(form.Label2.Visible)
            Assert.Contains(form.Label2.Text, Taunts)
            Raise(waku, "OnMouseLeave")
            Assert.False(form.Label2.Visible)
        End Using
    End Sub

    ''' <summary>The text of /proc/(id)/(name), or "" once the process is gone.</summary>
    Private Shared Function ProcFile(id As Integer, name As String) As String
        Try
            Return File.ReadAllText($"/proc/{id}/{name}")
        Catch ex As IOException
            Return ""
        End Try
    End Function

    ''' <summary>Process ids whose command line names kurohige.exe.</summary>
    Private Shared Function GameProcesses() As List(Of Integer)
        Dim ids As New List(Of Integer)
        For Each folder In Directory.GetDirectories("/proc")
            Dim id As Integer
            ' Entries such as "self" fail TryParse and are skipped; a process that exits between
            ' listing and reading gives "" and no match.
            If Integer.TryParse(Path.GetFileName(folder), id) AndAlso ProcFile(id, "cmdline").Contains("kurohige.exe") Then ids.Add(id)
        Next
        Return ids
    End Function

    <Fact>
    Public Sub Reset_ClosesAndStartsTheProgramAgain()
        ' Processes that already exist are snapshotted so only the restarted game is picked up
        ' below.
        Dim before = GameProcesses()
        Using form = Started()
            Raise(form.re, "OnClick")
            ' The form is disposed synchronously inside the click handler, before the Using block
            ' ends.
            Assert.True(form.IsDisposed)
        End Using
        ' The new game calls mciSendString only in the form's Load, after the form and its images were made.
        Dim game = 0
        Assert.True(PumpUntil(Function()
                                  game = GameProcesses().Except(before).FirstOrDefault(Function(id) ProcFile(id, "maps").Contains("libwinmm.so"))
                                  Return game <> 0
                              End Function, 30))
        ' The restarted game is killed so it does not outlive the test run.
        Process.GetProcessById(game).Kill()
    End Sub

    <Fact>
    Public Sub Rank_EdgesOfEachRange()
        ' Each pair is a score at a range edge with its expected text: 5 is regular, 6 to 11
        ' bronze, 12 to 16 silver, 17 to 19 gold, and 20 perfect.
        Dim ranks = {(5, "レギュラーランクです"), (6, "ブロンズランクです"), (11, "ブロンズランクです"), (12, "シルバーランクです"),
                     (16, "シルバーランクです"), (17, "ゴールドランクです"), (19, "ゴールドランクです"), (20, "パーフェクトです")}
        Using form = Started()
            ' With a 1 ms interval mesT fires almost at once, so the loop does not wait on the
            ' game's own delay.
            form.mesT.Interval = 1
            For Each r In ranks
                form.tokuten.Text = r.Item1
                form.mesT.Enabled = True
                ' Waits for mesT to switch itself off, which the test takes as the point where
                ' keka2 has been written for the score just set.
                Assert.True(PumpUntil(Function() Not form.mesT.Enabled))
                Assert.Equal(r.Item2, form.keka2.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Flight_ParksPirateOnBarrelLeftOfHomepage()
        Using form = Started()
            form.ten.Enabled = True
            form.tobi.Enabled = True
            Assert.True(PumpUntil(Function() Not form.tobi.Enabled))
            ' When parked, the bottom edge of hige sits on the top of taru and its right edge
            ' touches the left edge of LinkLabel1.
            Assert.Equal(form.taru.Top - form.hige.Height, form.hige.Top)
            Assert.Equal(form.LinkLabel1.Left - form.hige.Width, form.hige.Left)
            Assert.False(form.ten.Enabled)
            Assert.Same(form.hige3.Image, form.hige.Image)
        End Using
    End Sub

    <Fact>
    Public Sub Shaking_TogglesBetweenTheTwoFaces()
        Using form = Started()
            form.ten.Enabled = True
            ' Tag and image move together: Tag "1" goes with the hige2 image and Tag "0" with
            ' hige3, so waiting on Tag shows each face in turn.
            Assert.True(PumpUntil(Function() form.hige.Tag = "1"))
            Assert.Same(form.hige2.Image, form.hige.Image)
            Assert.True(PumpUntil(Function() form.hige.Tag = "0"))
            Assert.Same(form.hige3.Image, form.hige.Image)
        End Using
    End Sub

End Class
