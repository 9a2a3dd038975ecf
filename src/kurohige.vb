''' <summary>
''' A twenty-box guessing game on one form. Load picks a random BGM track, a random background
''' picture and a hidden winning index 0–19, which it stores as text in Label1. Each wakuN click
''' compares N with that index, hides the box, shows kenN and adds one to the click count in
''' tokuten. It then calls atari on a hit or sa on a miss; both play a sound, disable all twenty
''' boxes and start a one-shot timer. On a miss, ge re-enables the boxes so play goes on; on a hit,
''' ge2 starts the timers that animate hige, show the rank and, at a count of 20, scroll par. All
''' sound goes through mciSendString under the aliases MySound, My21, My22 and My23, and ge or ge2
''' closes My21 so the next click can open that alias again.
''' </summary>
Public Class kurohige

    '音再生用APIの宣言'
    Private Declare Function mciSendString Lib "winmm.dll" _
        Alias "mciSendStringA" _
            (ByVal lpstrCommand As String, _
             ByVal lpstrReturnString As String, _
             ByVal uReturnLength As Integer, _
             ByVal hwndCallback As Integer) As Integer

    ''' <summary>
    ''' Runs once when the form opens and makes three independent random picks: the looping BGM
    ''' track, the background picture and the winning box index that every wakuN_Click reads back
    ''' from Label1.
    ''' </summary>
    Private Sub kurohige_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'BGM'
        Dim s As Integer
        ' Randomize reseeds the generator from the system timer, so each launch gets a different
        ' track, picture and winning box.
        Randomize()
        ' Int(7 * Rnd()) gives a whole number from 0 to 6, each equally likely; for example, Rnd =
        ' 0.5 gives 3.5, which truncates to 3 and selects "dangeon12".
        s = Int(7 * Rnd())

        ' The seven cases cover every value 0–6, so Label6 always receives a file-name stem; the
        ' MP3 path below is built from that label, so a changed name here must match a file beside
        ' the executable.
        Select Case s
            Case 0
                Label6.Text = "lo_010"
            Case 1
                Label6.Text = "lo_030"
            Case 2
                Label6.Text = "lo_037"
            Case 3
                Label6.Text = "dangeon12"
            Case 4
                Label6.Text = "lo_039"
            Case 5
                Label6.Text = "lo_007"
            Case 6
                Label6.Text = "lo_024"
        End Select

        'MP3再生用'
        Dim soundfilepath As String = Application.StartupPath & "\" & Label6.Text & ".mp3"

        '起動する再生方法の指定'
        Dim mciOpenString As String = String.Format("open " & """" & "{0}" & """" & " alias MySound", soundfilepath)
        ' The path is wrapped in double quotes inside the MCI command so that a StartupPath
        ' containing spaces still parses as one file name.
        Dim mciReturnMsg As String = ""
        ' The return buffer has length 0 and the return code is not read, so an open that fails
        ' shows no message and the play command below simply has nothing to play.
        mciSendString(mciOpenString, mciReturnMsg, 0, 0)


        '再生開始'
        mciSendString("play MySound repeat", "", 0, 0)


        '背景に画像の設定'
        Dim a As Integer
        Randomize()
        ' Same 0–6 draw as for the track, but it picks one of the seven hidden picture holders
        ' p0–p6 and copies that holder's BackgroundImage onto the form.
        a = Int(7 * Rnd())

        Select Case a
            Case 0
                Me.BackgroundImage = p0.BackgroundImage
            Case 1
                Me.BackgroundImage = p1.BackgroundImage
            Case 2
                Me.BackgroundImage = p2.BackgroundImage
            Case 3
                Me.BackgroundImage = p3.BackgroundImage
            Case 4
                Me.BackgroundImage = p4.BackgroundImage
            Case 5
                Me.BackgroundImage = p5.BackgroundImage
            Case 6
                Me.BackgroundImage = p6.BackgroundImage
        End Select

        Dim b As Integer
        Randomize()
        ' b is from 0 to 19, one value per box waku0–waku19. Assigning the Integer to Label1.Text
        ' stores it as text, and each wakuN_Click compares that text numerically with its own N;
        ' for example, b = 7 makes waku7 the only box that calls atari.
        b = Int(20 * Rnd())
        Label1.Text = b

    End Sub

    ''' <summary>
    ''' Same pattern in every wakuN_Click: on a hit call atari, otherwise sa; in both cases hide the
    ''' box, show its ken control, and possibly start ten early. The count in tokuten goes up for
    ''' every click, hit or miss.
    ''' </summary>
    Private Sub waku0_Click(sender As Object, e As EventArgs) Handles waku0.Click
        ' Label1.Text is a String compared with an Integer, so VB converts it to a number before
        ' comparing. The text "0" written by Load matches here and nowhere else.
        If Label1.Text = 0 Then
            atari()

            waku0.Visible = False
            ken0.Visible = True

            Dim a As Integer
            Randomize()
            ' a is from 0 to 3. The empty Then branch means ten starts for 0, 1 or 3, which is 3
            ' chances in 4 on a hit.
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()

            waku0.Visible = False
            ken0.Visible = True

            Dim a As Integer
            Randomize()
            ' On a miss ten starts only when a is 3, which is 1 chance in 4. ge_Tick switches ten
            ' off again when the miss sound ends.
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If

        ' String + Integer is a numeric addition in VB, so text "4" becomes 5. This runs after
        ' atari has only enabled ge2, so when ge2_Tick and mesT_Tick later read tokuten, the count
        ' already includes the winning click.
        tokuten.Text += 1

    End Sub
    ''' <summary>
    ''' Hovering any box shows a random line in Label2, and MouseLeave hides it again. The line is
    ''' chosen without looking at Label1, so it gives no clue about the winning box.
    ''' </summary>
    Private Sub waku0_MouseEnter(sender As Object, e As EventArgs) Handles waku0.MouseEnter
        aori()
    End Sub

    Private Sub waku0_MouseLeave(sender As Object, e As EventArgs) Handles waku0.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Miss path. It plays the short sound under alias My21, locks every box and starts ge, whose
    ''' tick unlocks them.
    ''' </summary>
    Private Sub sa()
        'BGM'
        Dim soundfilepath As String = Application.StartupPath & "\sasu.mp3"

        '起動する再生方法の指定'
        Dim mciOpenString As String = String.Format("open " & """" & "{0}" & """" & " alias My21", soundfilepath)
        Dim mciReturnMsg As String = ""
        ' sa and atari both open the alias My21. ge_Tick or ge2_Tick closes it, and because all
        ' boxes stay disabled until then, no second click reaches this open while My21 is still in
        ' use.
        mciSendString(mciOpenString, mciReturnMsg, 0, 0)


        '再生開始'
        mciSendString("play My21", "", 0, 0)

        ' Covers waku0 through waku19 by name. Me.Controls looks only at the form's direct
        ' children, so each of the twenty boxes must sit directly on the form under exactly that
        ' name, or the lookup returns Nothing and setting Enabled fails.
        Dim hoge As Integer = 0
        Do
            Me.Controls("waku" & hoge).Enabled = False
            hoge += 1
        Loop Until hoge = 20
        ' ge fires once after its interval, giving the sound time to play before the boxes unlock.
        ge.Enabled = True
    End Sub
    ''' <summary>
    ''' Hit path. It plays the same sound under My21 and locks all twenty boxes, but starts ge2
    ''' instead of ge, so the boxes are never unlocked and the round ends.
    ''' </summary>
    Private Sub atari()
        'BGM'
        Dim soundfilepath As String = Application.StartupPath & "\sasu.mp3"

        '起動する再生方法の指定'
        Dim mciOpenString As String = String.Format("open " & """" & "{0}" & """" & " alias My21", soundfilepath)
        Dim mciReturnMsg As String = ""
        mciSendString(mciOpenString, mciReturnMsg, 0, 0)


        '再生開始'
        mciSendString("play My21", "", 0, 0)

        Dim hoge As Integer = 0
        Do
            Me.Controls("waku" & hoge).Enabled = False
            hoge += 1
        Loop Until hoge = 20
        ge2.Enabled = True
    End Sub
    ''' <summary>
    ''' Draws 0–19 and shows the matching one of the twenty taunts in Label2. Every value has a
    ''' case, so Label2 always gets new text before it is shown.
    ''' </summary>
    Private Sub aori()
        Dim a As Integer
        Randomize()
        a = Int(20 * Rnd())

        Select Case a
            Case 0
                Label2.Text = "そこだよ！"
            Case 1
                Label2.Text = "いいのかな？"
            Case 2
                Label2.Text = "当たりだ！"
            Case 3
                Label2.Text = "きわどいぞ！"
            Case 4
                Label2.Text = "やめとけ！"
            Case 5
                Label2.Text = "セーフ？"
            Case 6
                Label2.Text = "いいよみだ！"
            Case 7
                Label2.Text = "これで終わりだな！"
            Case 8
                Label2.Text = "そこはないだろ！"
            Case 9
                Label2.Text = "やっぱりきたか！"
            Case 10
                Label2.Text = "迷ってるな！"
            Case 11
                Label2.Text = "今日はいい日だ！"
            Case 12
                Label2.Text = "予定とおりだ！"
            Case 13
                Label2.Text = "勝負どころだ！"
            Case 14
                Label2.Text = "本当に？"
            Case 15
                Label2.Text = "違う違う！"
            Case 16
                Label2.Text = "運がいいねえ！"
            Case 17
                Label2.Text = "聞いてないぞ！"
            Case 18
                Label2.Text = "最悪だ！"
            Case 19
                Label2.Text = "早く押せ！"
        End Select

        Label2.Visible = True
    End Sub
    ''' <summary>
    ''' Restarts the game by closing this form and launching kurohige.exe from the startup folder as
    ''' a new process. All state, including the winning index, is drawn again by that process's
    ''' Load.
    ''' </summary>
    Private Sub re_Click(sender As Object, e As EventArgs) Handles re.Click

        Me.Close()
        Process.Start(Application.StartupPath & "\kurohige.exe")

    End Sub

    ''' <summary>
    ''' Marks the link as visited and passes the fixed web address to Process.Start.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        Process.Start("http://homepage.example/")
    End Sub

    ''' <summary>
    ''' One-shot end of a miss. Closing My21 lets the next click reopen it, and re-enabling all
    ''' twenty boxes resumes play. Boxes already clicked stay hidden because their Visible was set
    ''' to False.
    ''' </summary>
    Private Sub ge_Tick(sender As Object, e As EventArgs) Handles ge.Tick
        mciSendString("stop My21", "", 0, 0)
        mciSendString("close My21", "", 0, 0)

        Dim hoge As Integer = 0
        Do
            Me.Controls("waku" & hoge).Enabled = True
            hoge += 1
        Loop Until hoge = 20

        ' Stops any blinking that the miss branch started and resets hige to the hige3 picture and
        ' Tag, so ten_Tick later starts from a known state.
        ten.Enabled = False
        hige.Image = hige3.Image
        hige.Tag = hige3.Tag


        ' Disabling itself makes this run only once per miss; the next sa call enables it again.
        ge.Enabled = False
    End Sub

    ''' <summary>
    ''' One-shot end of a hit. It swaps the click sound for the explosion under My22, starts the
    ''' flight (tobi), the blinking (ten) and the rank display (mesT), and checks for a perfect
    ''' count.
    ''' </summary>
    Private Sub ge2_Tick(sender As Object, e As EventArgs) Handles ge2.Tick
        mciSendString("stop My21", "", 0, 0)
        mciSendString("close My21", "", 0, 0)

        'MP3再生用'
        Dim soundfilepath As String = Application.StartupPath & "\explosion07.mp3"

        '起動する再生方法の指定'
        Dim mciOpenString As String = String.Format("open " & """" & "{0}" & """" & " alias My22", soundfilepath)
        Dim mciReturnMsg As String = ""
        mciSendString(mciOpenString, mciReturnMsg, 0, 0)


        '再生開始'
        mciSendString("play My22", "", 0, 0)


        tobi.Enabled = True
        ten.Enabled = True

        mesT.Enabled = True

        ' tokuten reaches 20 only when the winning box is the last one clicked, after all nineteen
        ' others. Only then is the BGM under MySound replaced by the jingle under My23.
        If tokuten.Text = 20 Then
            mciSendString("stop MySound", "", 0, 0)
            mciSendString("close MySound", "", 0, 0)

            'MP3再生用'
            Dim soundfilepath2 As String = Application.StartupPath & "\jingle05.mid"

            '起動する再生方法の指定'
            Dim mciOpenString2 As String = String.Format("open " & """" & "{0}" & """" & " alias My23", soundfilepath2)
            Dim mciReturnMsg2 As String = ""
            mciSendString(mciOpenString2, mciReturnMsg2, 0, 0)


            '再生開始'
            mciSendString("play My23", "", 0, 0)

            ' Shows par and starts parT, which scrolls it and blinks the score.
            par.Visible = True
            parT.Enabled = True

        End If


        ge2.Enabled = False
    End Sub

    ''' <summary>
    ''' Each tick moves hige up 10 pixels until its top is past three heights above the form. For
    ''' example, with a height of 100, it keeps rising while Top &gt; -300.
    ''' </summary>
    Private Sub tobi_Tick(sender As Object, e As EventArgs) Handles tobi.Tick
        If hige.Top > -hige.Height * 3 Then
            hige.Top -= 10
        Else
            ' Once off screen, hige is parked just above taru and just left of LinkLabel1. Both
            ' tobi and ten are stopped here, so the animation ends with hige showing the hige3
            ' picture.
            hige.Top = taru.Top - hige.Height
            hige.Left = LinkLabel1.Left - hige.Width
            tobi.Enabled = False
            ten.Enabled = False

            hige.Image = hige3.Image

        End If
    End Sub

    ''' <summary>
    ''' Alternates hige between two pictures by reading its Tag. This needs hige3.Tag to compare
    ''' equal to 0 and hige2.Tag not to, or the image stops alternating.
    ''' </summary>
    Private Sub ten_Tick(sender As Object, e As EventArgs) Handles ten.Tick

        ' Tag is an Object compared with 0, so VB converts it to a number. Copying the source Tag
        ' along with the image keeps hige's Tag in step with the picture it shows.
        If hige.Tag = 0 Then
            hige.Image = hige2.Image
            hige.Tag = hige2.Tag
        Else
            hige.Image = hige3.Image
            hige.Tag = hige3.Tag
        End If

    End Sub

    ''' <summary>
    ''' Moves par left 5 pixels per tick until it is fully past the left edge (Left &lt;= -Width),
    ''' then restarts it at the form's right edge, giving an endless scroll.
    ''' </summary>
    Private Sub parT_Tick(sender As Object, e As EventArgs) Handles parT.Tick
        If par.Left > -par.Width Then
            par.Left -= 5
        Else
            par.Left = Me.Width
        End If

        ' Toggles tokuten's visibility on every tick, so the perfect score blinks as fast as parT
        ' ticks.
        If tokuten.Visible Then
            tokuten.Visible = False
        Else
            tokuten.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' One-shot rank display after a hit. It shows both result labels and colours them by the final
    ''' click count.
    ''' </summary>
    Private Sub mesT_Tick(sender As Object, e As EventArgs) Handles mesT.Tick

        keka.Visible = True
        keka2.Visible = True


        ' Val turns the count text into a number, and the ranges cover 0 through 20. For example,
        ' a win on the 13th click falls in 12 To 16 and shows the silver rank in LightGray.
        Select Case Val(tokuten.Text)

            Case 0 To 5

                keka2.Text = "レギュラーランクです"
                keka2.ForeColor = Color.Lime
                keka.ForeColor = Color.Lime

            Case 6 To 11

                keka2.Text = "ブロンズランクです"
                keka2.ForeColor = Color.Brown
                keka.ForeColor = Color.Brown

            Case 12 To 16

                keka2.Text = "シルバーランクです"
                keka2.ForeColor = Color.LightGray
                keka.ForeColor = Color.LightGray

            Case 17 To 19

                keka2.Text = "ゴールドランクです"
                keka2.ForeColor = Color.Gold
                keka.ForeColor = Color.Gold

            ' A count of 20 is the same condition that started the jingle in ge2_Tick. This case
            ' alone also recolours the score itself.
            Case 20

                keka2.Text = "パーフェクトです"
                keka2.ForeColor = Color.DeepPink
                keka.ForeColor = Color.DeepPink
                tokuten.ForeColor = Color.DeepPink

        End Select

        ' Disabling here keeps the rank from being recomputed or recoloured on later ticks.
        mesT.Enabled = False

    End Sub

    ''' <summary>
    ''' Box 1. It matches only when Load drew 1, and it follows the same hit/miss and 3-in-4 versus
    ''' 1-in-4 ten rule as waku0_Click.
    ''' </summary>
    Private Sub waku1_Click(sender As Object, e As EventArgs) Handles waku1.Click
        If Label1.Text = 1 Then
            atari()

            waku1.Visible = False
            ken1.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            ' Empty Then means ten starts for every hit draw except 2.
            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()

            waku1.Visible = False
            ken1.Visible = True
            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        ' Counted after atari or sa, for the reason given in waku0_Click.
        tokuten.Text += 1
    End Sub

    Private Sub waku1_MouseEnter(sender As Object, e As EventArgs) Handles waku1.MouseEnter
        aori()
    End Sub

    Private Sub waku1_MouseLeave(sender As Object, e As EventArgs) Handles waku1.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 2. Same flow, compared against the index 2.
    ''' </summary>
    Private Sub waku2_Click(sender As Object, e As EventArgs) Handles waku2.Click
        If Label1.Text = 2 Then
            atari()

            waku2.Visible = False
            ken2.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku2.Visible = False
            ken2.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku2_MouseEnter(sender As Object, e As EventArgs) Handles waku2.MouseEnter
        aori()
    End Sub

    Private Sub waku2_MouseLeave(sender As Object, e As EventArgs) Handles waku2.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 3. Same flow, compared against the index 3.
    ''' </summary>
    Private Sub waku3_Click(sender As Object, e As EventArgs) Handles waku3.Click
        If Label1.Text = 3 Then
            atari()

            waku3.Visible = False
            ken3.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku3.Visible = False
            ken3.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku3_MouseEnter(sender As Object, e As EventArgs) Handles waku3.MouseEnter
        aori()
    End Sub

    Private Sub waku3_MouseLeave(sender As Object, e As EventArgs) Handles waku3.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 4. Same flow; kenN must exist for each N, because the handler shows ken4 in both
    ''' branches.
    ''' </summary>
    Private Sub waku4_Click(sender As Object, e As EventArgs) Handles waku4.Click
        If Label1.Text = 4 Then
            atari()

            waku4.Visible = False
            ken4.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku4.Visible = False
            ken4.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku4_MouseEnter(sender As Object, e As EventArgs) Handles waku4.MouseEnter
        aori()
    End Sub

    Private Sub waku4_MouseLeave(sender As Object, e As EventArgs) Handles waku4.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 5. Same flow, compared against the index 5.
    ''' </summary>
    Private Sub waku5_Click(sender As Object, e As EventArgs) Handles waku5.Click
        If Label1.Text = 5 Then
            atari()

            waku5.Visible = False
            ken5.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku5.Visible = False
            ken5.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku5_MouseEnter(sender As Object, e As EventArgs) Handles waku5.MouseEnter
        aori()
    End Sub

    Private Sub waku5_MouseLeave(sender As Object, e As EventArgs) Handles waku5.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 6, the last index Load's background and track draws can also produce; this draw is
    ''' separate, going up to 19.
    ''' </summary>
    Private Sub waku6_Click(sender As Object, e As EventArgs) Handles waku6.Click
        If Label1.Text = 6 Then
            atari()

            waku6.Visible = False
            ken6.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku6.Visible = False
            ken6.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku6_MouseEnter(sender As Object, e As EventArgs) Handles waku6.MouseEnter
        aori()
    End Sub

    Private Sub waku6_MouseLeave(sender As Object, e As EventArgs) Handles waku6.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 7. Same flow, compared against the index 7.
    ''' </summary>
    Private Sub waku7_Click(sender As Object, e As EventArgs) Handles waku7.Click
        If Label1.Text = 7 Then
            atari()

            waku7.Visible = False
            ken7.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku7.Visible = False
            ken7.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku7_MouseEnter(sender As Object, e As EventArgs) Handles waku7.MouseEnter
        aori()
    End Sub

    Private Sub waku7_MouseLeave(sender As Object, e As EventArgs) Handles waku7.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 8. Same flow, compared against the index 8.
    ''' </summary>
    Private Sub waku8_Click(sender As Object, e As EventArgs) Handles waku8.Click
        If Label1.Text = 8 Then
            atari()

            waku8.Visible = False
            ken8.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku8.Visible = False
            ken8.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku8_MouseEnter(sender As Object, e As EventArgs) Handles waku8.MouseEnter
        aori()
    End Sub

    Private Sub waku8_MouseLeave(sender As Object, e As EventArgs) Handles waku8.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 9. Same flow, compared against the index 9.
    ''' </summary>
    Private Sub waku9_Click(sender As Object, e As EventArgs) Handles waku9.Click
        If Label1.Text = 9 Then
            atari()

            waku9.Visible = False
            ken9.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku9.Visible = False
            ken9.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku9_MouseEnter(sender As Object, e As EventArgs) Handles waku9.MouseEnter
        aori()
    End Sub

    Private Sub waku9_MouseLeave(sender As Object, e As EventArgs) Handles waku9.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 10. The two-digit name still matches the "waku" &amp; hoge lookup in sa, atari and
    ''' ge_Tick, since hoge reaches 10.
    ''' </summary>
    Private Sub waku10_Click(sender As Object, e As EventArgs) Handles waku10.Click
        If Label1.Text = 10 Then
            atari()

            waku10.Visible = False
            ken10.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku10.Visible = False
            ken10.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku10_MouseEnter(sender As Object, e As EventArgs) Handles waku10.MouseEnter
        aori()
    End Sub

    Private Sub waku10_MouseLeave(sender As Object, e As EventArgs) Handles waku10.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 11. Same flow, compared against the index 11.
    ''' </summary>
    Private Sub waku11_Click(sender As Object, e As EventArgs) Handles waku11.Click
        If Label1.Text = 11 Then
            atari()

            waku11.Visible = False
            ken11.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku11.Visible = False
            ken11.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku11_MouseEnter(sender As Object, e As EventArgs) Handles waku11.MouseEnter
        aori()
    End Sub

    Private Sub waku11_MouseLeave(sender As Object, e As EventArgs) Handles waku11.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 12. Same flow, compared against the index 12.
    ''' </summary>
    Private Sub waku12_Click(sender As Object, e As EventArgs) Handles waku12.Click
        If Label1.Text = 12 Then
            atari()

            waku12.Visible = False
            ken12.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku12.Visible = False
            ken12.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku12_MouseEnter(sender As Object, e As EventArgs) Handles waku12.MouseEnter
        aori()
    End Sub

    Private Sub waku12_MouseLeave(sender As Object, e As EventArgs) Handles waku12.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 13. Same flow, compared against the index 13.
    ''' </summary>
    Private Sub waku13_Click(sender As Object, e As EventArgs) Handles waku13.Click
        If Label1.Text = 13 Then
            atari()

            waku13.Visible = False
            ken13.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku13.Visible = False
            ken13.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku13_MouseEnter(sender As Object, e As EventArgs) Handles waku13.MouseEnter
        aori()
    End Sub

    Private Sub waku13_MouseLeave(sender As Object, e As EventArgs) Handles waku13.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 14. Same flow, compared against the index 14.
    ''' </summary>
    Private Sub waku14_Click(sender As Object, e As EventArgs) Handles waku14.Click
        If Label1.Text = 14 Then
            atari()

            waku14.Visible = False
            ken14.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku14.Visible = False
            ken14.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku14_MouseEnter(sender As Object, e As EventArgs) Handles waku14.MouseEnter
        aori()
    End Sub

    Private Sub waku14_MouseLeave(sender As Object, e As EventArgs) Handles waku14.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 15. Same flow, compared against the index 15.
    ''' </summary>
    Private Sub waku15_Click(sender As Object, e As EventArgs) Handles waku15.Click
        If Label1.Text = 15 Then
            atari()

            waku15.Visible = False
            ken15.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku15.Visible = False
            ken15.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku15_MouseEnter(sender As Object, e As EventArgs) Handles waku15.MouseEnter
        aori()
    End Sub

    Private Sub waku15_MouseLeave(sender As Object, e As EventArgs) Handles waku15.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 16. Same flow, compared against the index 16.
    ''' </summary>
    Private Sub waku16_Click(sender As Object, e As EventArgs) Handles waku16.Click
        If Label1.Text = 16 Then
            atari()

            waku16.Visible = False
            ken16.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku16.Visible = False
            ken16.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku16_MouseEnter(sender As Object, e As EventArgs) Handles waku16.MouseEnter
        aori()
    End Sub

    Private Sub waku16_MouseLeave(sender As Object, e As EventArgs) Handles waku16.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 17. Same flow, compared against the index 17.
    ''' </summary>
    Private Sub waku17_Click(sender As Object, e As EventArgs) Handles waku17.Click
        If Label1.Text = 17 Then
            atari()

            waku17.Visible = False
            ken17.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku17.Visible = False
            ken17.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku17_MouseEnter(sender As Object, e As EventArgs) Handles waku17.MouseEnter
        aori()
    End Sub

    Private Sub waku17_MouseLeave(sender As Object, e As EventArgs) Handles waku17.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 18. Same flow, compared against the index 18.
    ''' </summary>
    Private Sub waku18_Click(sender As Object, e As EventArgs) Handles waku18.Click
        If Label1.Text = 18 Then
            atari()

            waku18.Visible = False
            ken18.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku18.Visible = False
            ken18.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku18_MouseEnter(sender As Object, e As EventArgs) Handles waku18.MouseEnter
        aori()
    End Sub

    Private Sub waku18_MouseLeave(sender As Object, e As EventArgs) Handles waku18.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Box 19, the highest value Int(20 * Rnd()) can give and the last name the lock loops visit
    ''' before hoge reaches 20.
    ''' </summary>
    Private Sub waku19_Click(sender As Object, e As EventArgs) Handles waku19.Click
        If Label1.Text = 19 Then
            atari()

            waku19.Visible = False
            ken19.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())

            If a = 2 Then
            Else
                ten.Enabled = True
            End If
        Else
            sa()
            waku19.Visible = False
            ken19.Visible = True

            Dim a As Integer
            Randomize()
            a = Int(4 * Rnd())
            If a = 3 Then
                ten.Enabled = True
            End If
        End If
        tokuten.Text += 1
    End Sub

    Private Sub waku19_MouseEnter(sender As Object, e As EventArgs) Handles waku19.MouseEnter
        aori()
    End Sub

    Private Sub waku19_MouseLeave(sender As Object, e As EventArgs) Handles waku19.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Hands the text file stored beside the executable to Process.Start, which opens it with
    ''' whatever program the system associates with .txt files.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Process.Start(Application.StartupPath & "\読んでねkurohige.txt")
    End Sub
End Class
