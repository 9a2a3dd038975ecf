<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kurohige
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kurohige))
        Me.waku0 = New System.Windows.Forms.Label()
        Me.taru = New System.Windows.Forms.PictureBox()
        Me.hige = New System.Windows.Forms.PictureBox()
        Me.ken0 = New System.Windows.Forms.PictureBox()
        Me.waku1 = New System.Windows.Forms.Label()
        Me.waku2 = New System.Windows.Forms.Label()
        Me.waku3 = New System.Windows.Forms.Label()
        Me.waku4 = New System.Windows.Forms.Label()
        Me.waku5 = New System.Windows.Forms.Label()
        Me.waku6 = New System.Windows.Forms.Label()
        Me.waku7 = New System.Windows.Forms.Label()
        Me.waku9 = New System.Windows.Forms.Label()
        Me.waku8 = New System.Windows.Forms.Label()
        Me.waku10 = New System.Windows.Forms.Label()
        Me.waku11 = New System.Windows.Forms.Label()
        Me.waku12 = New System.Windows.Forms.Label()
        Me.waku13 = New System.Windows.Forms.Label()
        Me.waku14 = New System.Windows.Forms.Label()
        Me.waku15 = New System.Windows.Forms.Label()
        Me.waku16 = New System.Windows.Forms.Label()
        Me.waku17 = New System.Windows.Forms.Label()
        Me.waku18 = New System.Windows.Forms.Label()
        Me.waku19 = New System.Windows.Forms.Label()
        Me.ken1 = New System.Windows.Forms.PictureBox()
        Me.ken2 = New System.Windows.Forms.PictureBox()
        Me.ken3 = New System.Windows.Forms.PictureBox()
        Me.ken4 = New System.Windows.Forms.PictureBox()
        Me.ken5 = New System.Windows.Forms.PictureBox()
        Me.ken6 = New System.Windows.Forms.PictureBox()
        Me.ken7 = New System.Windows.Forms.PictureBox()
        Me.ken8 = New System.Windows.Forms.PictureBox()
        Me.ken9 = New System.Windows.Forms.PictureBox()
        Me.ken10 = New System.Windows.Forms.PictureBox()
        Me.ken11 = New System.Windows.Forms.PictureBox()
        Me.ken12 = New System.Windows.Forms.PictureBox()
        Me.ken13 = New System.Windows.Forms.PictureBox()
        Me.ken14 = New System.Windows.Forms.PictureBox()
        Me.ken15 = New System.Windows.Forms.PictureBox()
        Me.ken16 = New System.Windows.Forms.PictureBox()
        Me.ken17 = New System.Windows.Forms.PictureBox()
        Me.ken18 = New System.Windows.Forms.PictureBox()
        Me.ken19 = New System.Windows.Forms.PictureBox()
        Me.p0 = New System.Windows.Forms.PictureBox()
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.p2 = New System.Windows.Forms.PictureBox()
        Me.p3 = New System.Windows.Forms.PictureBox()
        Me.p4 = New System.Windows.Forms.PictureBox()
        Me.p5 = New System.Windows.Forms.PictureBox()
        Me.p6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.re = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ge = New System.Windows.Forms.Timer(Me.components)
        Me.ge2 = New System.Windows.Forms.Timer(Me.components)
        Me.tobi = New System.Windows.Forms.Timer(Me.components)
        Me.hige2 = New System.Windows.Forms.PictureBox()
        Me.ten = New System.Windows.Forms.Timer(Me.components)
        Me.hige3 = New System.Windows.Forms.PictureBox()
        Me.tokuten = New System.Windows.Forms.Label()
        Me.tokuten2 = New System.Windows.Forms.Label()
        Me.tokuten3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.par = New System.Windows.Forms.Label()
        Me.parT = New System.Windows.Forms.Timer(Me.components)
        Me.keka = New System.Windows.Forms.Label()
        Me.keka2 = New System.Windows.Forms.Label()
        Me.mesT = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.taru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hige, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ken19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hige2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hige3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'waku0
        '
        Me.waku0.BackColor = System.Drawing.Color.Black
        Me.waku0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku0.Location = New System.Drawing.Point(240, 288)
        Me.waku0.Name = "waku0"
        Me.waku0.Size = New System.Drawing.Size(12, 40)
        Me.waku0.TabIndex = 2
        '
        'taru
        '
        Me.taru.BackColor = System.Drawing.Color.Transparent
        Me.taru.BackgroundImage = My.Resources.Resources.taru
        Me.taru.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.taru.Location = New System.Drawing.Point(180, 244)
        Me.taru.Name = "taru"
        Me.taru.Size = New System.Drawing.Size(344, 396)
        Me.taru.TabIndex = 0
        Me.taru.TabStop = False
        '
        'hige
        '
        Me.hige.BackColor = System.Drawing.Color.Transparent
        Me.hige.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hige.Image = My.Resources.Resources.hige
        Me.hige.Location = New System.Drawing.Point(297, 169)
        Me.hige.Name = "hige"
        Me.hige.Size = New System.Drawing.Size(101, 118)
        Me.hige.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.hige.TabIndex = 1
        Me.hige.TabStop = False
        Me.hige.Tag = "0"
        '
        'ken0
        '
        Me.ken0.BackgroundImage = My.Resources.Resources.ken1
        Me.ken0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken0.Location = New System.Drawing.Point(238, 288)
        Me.ken0.Name = "ken0"
        Me.ken0.Size = New System.Drawing.Size(15, 40)
        Me.ken0.TabIndex = 3
        Me.ken0.TabStop = False
        Me.ken0.Visible = False
        '
        'waku1
        '
        Me.waku1.BackColor = System.Drawing.Color.Black
        Me.waku1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku1.Location = New System.Drawing.Point(305, 284)
        Me.waku1.Name = "waku1"
        Me.waku1.Size = New System.Drawing.Size(12, 40)
        Me.waku1.TabIndex = 4
        '
        'waku2
        '
        Me.waku2.BackColor = System.Drawing.Color.Black
        Me.waku2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku2.Location = New System.Drawing.Point(372, 284)
        Me.waku2.Name = "waku2"
        Me.waku2.Size = New System.Drawing.Size(12, 40)
        Me.waku2.TabIndex = 5
        '
        'waku3
        '
        Me.waku3.BackColor = System.Drawing.Color.Black
        Me.waku3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku3.Location = New System.Drawing.Point(438, 288)
        Me.waku3.Name = "waku3"
        Me.waku3.Size = New System.Drawing.Size(12, 40)
        Me.waku3.TabIndex = 6
        '
        'waku4
        '
        Me.waku4.BackColor = System.Drawing.Color.Black
        Me.waku4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku4.Location = New System.Drawing.Point(214, 388)
        Me.waku4.Name = "waku4"
        Me.waku4.Size = New System.Drawing.Size(12, 40)
        Me.waku4.TabIndex = 7
        '
        'waku5
        '
        Me.waku5.BackColor = System.Drawing.Color.Black
        Me.waku5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku5.Location = New System.Drawing.Point(292, 375)
        Me.waku5.Name = "waku5"
        Me.waku5.Size = New System.Drawing.Size(12, 40)
        Me.waku5.TabIndex = 8
        '
        'waku6
        '
        Me.waku6.BackColor = System.Drawing.Color.Black
        Me.waku6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku6.Location = New System.Drawing.Point(402, 375)
        Me.waku6.Name = "waku6"
        Me.waku6.Size = New System.Drawing.Size(12, 40)
        Me.waku6.TabIndex = 9
        '
        'waku7
        '
        Me.waku7.BackColor = System.Drawing.Color.Black
        Me.waku7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku7.Location = New System.Drawing.Point(472, 388)
        Me.waku7.Name = "waku7"
        Me.waku7.Size = New System.Drawing.Size(12, 40)
        Me.waku7.TabIndex = 10
        '
        'waku9
        '
        Me.waku9.BackColor = System.Drawing.Color.Black
        Me.waku9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku9.Location = New System.Drawing.Point(317, 424)
        Me.waku9.Name = "waku9"
        Me.waku9.Size = New System.Drawing.Size(12, 40)
        Me.waku9.TabIndex = 11
        '
        'waku8
        '
        Me.waku8.BackColor = System.Drawing.Color.Black
        Me.waku8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku8.Location = New System.Drawing.Point(255, 416)
        Me.waku8.Name = "waku8"
        Me.waku8.Size = New System.Drawing.Size(12, 40)
        Me.waku8.TabIndex = 12
        '
        'waku10
        '
        Me.waku10.BackColor = System.Drawing.Color.Black
        Me.waku10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku10.Location = New System.Drawing.Point(378, 424)
        Me.waku10.Name = "waku10"
        Me.waku10.Size = New System.Drawing.Size(12, 40)
        Me.waku10.TabIndex = 13
        '
        'waku11
        '
        Me.waku11.BackColor = System.Drawing.Color.Black
        Me.waku11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku11.Location = New System.Drawing.Point(438, 416)
        Me.waku11.Name = "waku11"
        Me.waku11.Size = New System.Drawing.Size(12, 40)
        Me.waku11.TabIndex = 14
        '
        'waku12
        '
        Me.waku12.BackColor = System.Drawing.Color.Black
        Me.waku12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku12.Location = New System.Drawing.Point(236, 466)
        Me.waku12.Name = "waku12"
        Me.waku12.Size = New System.Drawing.Size(12, 40)
        Me.waku12.TabIndex = 15
        '
        'waku13
        '
        Me.waku13.BackColor = System.Drawing.Color.Black
        Me.waku13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku13.Location = New System.Drawing.Point(291, 477)
        Me.waku13.Name = "waku13"
        Me.waku13.Size = New System.Drawing.Size(12, 40)
        Me.waku13.TabIndex = 16
        '
        'waku14
        '
        Me.waku14.BackColor = System.Drawing.Color.Black
        Me.waku14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku14.Location = New System.Drawing.Point(403, 477)
        Me.waku14.Name = "waku14"
        Me.waku14.Size = New System.Drawing.Size(12, 40)
        Me.waku14.TabIndex = 17
        '
        'waku15
        '
        Me.waku15.BackColor = System.Drawing.Color.Black
        Me.waku15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku15.Location = New System.Drawing.Point(456, 466)
        Me.waku15.Name = "waku15"
        Me.waku15.Size = New System.Drawing.Size(12, 40)
        Me.waku15.TabIndex = 18
        '
        'waku16
        '
        Me.waku16.BackColor = System.Drawing.Color.Black
        Me.waku16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku16.Location = New System.Drawing.Point(249, 547)
        Me.waku16.Name = "waku16"
        Me.waku16.Size = New System.Drawing.Size(12, 40)
        Me.waku16.TabIndex = 19
        '
        'waku17
        '
        Me.waku17.BackColor = System.Drawing.Color.Black
        Me.waku17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku17.Location = New System.Drawing.Point(312, 559)
        Me.waku17.Name = "waku17"
        Me.waku17.Size = New System.Drawing.Size(12, 40)
        Me.waku17.TabIndex = 20
        '
        'waku18
        '
        Me.waku18.BackColor = System.Drawing.Color.Black
        Me.waku18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku18.Location = New System.Drawing.Point(374, 559)
        Me.waku18.Name = "waku18"
        Me.waku18.Size = New System.Drawing.Size(12, 40)
        Me.waku18.TabIndex = 21
        '
        'waku19
        '
        Me.waku19.BackColor = System.Drawing.Color.Black
        Me.waku19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.waku19.Location = New System.Drawing.Point(435, 547)
        Me.waku19.Name = "waku19"
        Me.waku19.Size = New System.Drawing.Size(12, 40)
        Me.waku19.TabIndex = 22
        '
        'ken1
        '
        Me.ken1.BackgroundImage = My.Resources.Resources.ken3
        Me.ken1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken1.Location = New System.Drawing.Point(302, 284)
        Me.ken1.Name = "ken1"
        Me.ken1.Size = New System.Drawing.Size(15, 40)
        Me.ken1.TabIndex = 23
        Me.ken1.TabStop = False
        Me.ken1.Visible = False
        '
        'ken2
        '
        Me.ken2.BackgroundImage = My.Resources.Resources.ken4
        Me.ken2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken2.Location = New System.Drawing.Point(371, 284)
        Me.ken2.Name = "ken2"
        Me.ken2.Size = New System.Drawing.Size(15, 40)
        Me.ken2.TabIndex = 24
        Me.ken2.TabStop = False
        Me.ken2.Visible = False
        '
        'ken3
        '
        Me.ken3.BackgroundImage = My.Resources.Resources.ken7
        Me.ken3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken3.Location = New System.Drawing.Point(437, 288)
        Me.ken3.Name = "ken3"
        Me.ken3.Size = New System.Drawing.Size(15, 40)
        Me.ken3.TabIndex = 25
        Me.ken3.TabStop = False
        Me.ken3.Visible = False
        '
        'ken4
        '
        Me.ken4.BackgroundImage = My.Resources.Resources.ken6
        Me.ken4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken4.Location = New System.Drawing.Point(211, 388)
        Me.ken4.Name = "ken4"
        Me.ken4.Size = New System.Drawing.Size(15, 40)
        Me.ken4.TabIndex = 26
        Me.ken4.TabStop = False
        Me.ken4.Visible = False
        '
        'ken5
        '
        Me.ken5.BackgroundImage = My.Resources.Resources.ken1
        Me.ken5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken5.Location = New System.Drawing.Point(289, 375)
        Me.ken5.Name = "ken5"
        Me.ken5.Size = New System.Drawing.Size(15, 40)
        Me.ken5.TabIndex = 27
        Me.ken5.TabStop = False
        Me.ken5.Visible = False
        '
        'ken6
        '
        Me.ken6.BackgroundImage = My.Resources.Resources.ken2
        Me.ken6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken6.Location = New System.Drawing.Point(400, 375)
        Me.ken6.Name = "ken6"
        Me.ken6.Size = New System.Drawing.Size(15, 40)
        Me.ken6.TabIndex = 28
        Me.ken6.TabStop = False
        Me.ken6.Visible = False
        '
        'ken7
        '
        Me.ken7.BackgroundImage = My.Resources.Resources.ken4
        Me.ken7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken7.Location = New System.Drawing.Point(469, 388)
        Me.ken7.Name = "ken7"
        Me.ken7.Size = New System.Drawing.Size(15, 40)
        Me.ken7.TabIndex = 29
        Me.ken7.TabStop = False
        Me.ken7.Visible = False
        '
        'ken8
        '
        Me.ken8.BackgroundImage = My.Resources.Resources.ken5
        Me.ken8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken8.Location = New System.Drawing.Point(252, 416)
        Me.ken8.Name = "ken8"
        Me.ken8.Size = New System.Drawing.Size(15, 40)
        Me.ken8.TabIndex = 30
        Me.ken8.TabStop = False
        Me.ken8.Visible = False
        '
        'ken9
        '
        Me.ken9.BackgroundImage = My.Resources.Resources.ken6
        Me.ken9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken9.Location = New System.Drawing.Point(314, 424)
        Me.ken9.Name = "ken9"
        Me.ken9.Size = New System.Drawing.Size(15, 40)
        Me.ken9.TabIndex = 31
        Me.ken9.TabStop = False
        Me.ken9.Visible = False
        '
        'ken10
        '
        Me.ken10.BackgroundImage = My.Resources.Resources.ken01
        Me.ken10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken10.Location = New System.Drawing.Point(378, 423)
        Me.ken10.Name = "ken10"
        Me.ken10.Size = New System.Drawing.Size(15, 40)
        Me.ken10.TabIndex = 32
        Me.ken10.TabStop = False
        Me.ken10.Visible = False
        '
        'ken11
        '
        Me.ken11.BackgroundImage = My.Resources.Resources.ken2
        Me.ken11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken11.Location = New System.Drawing.Point(435, 416)
        Me.ken11.Name = "ken11"
        Me.ken11.Size = New System.Drawing.Size(15, 40)
        Me.ken11.TabIndex = 33
        Me.ken11.TabStop = False
        Me.ken11.Visible = False
        '
        'ken12
        '
        Me.ken12.BackgroundImage = My.Resources.Resources.ken3
        Me.ken12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken12.Location = New System.Drawing.Point(237, 466)
        Me.ken12.Name = "ken12"
        Me.ken12.Size = New System.Drawing.Size(15, 40)
        Me.ken12.TabIndex = 34
        Me.ken12.TabStop = False
        Me.ken12.Visible = False
        '
        'ken13
        '
        Me.ken13.BackgroundImage = My.Resources.Resources.ken5
        Me.ken13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken13.Location = New System.Drawing.Point(289, 477)
        Me.ken13.Name = "ken13"
        Me.ken13.Size = New System.Drawing.Size(15, 40)
        Me.ken13.TabIndex = 35
        Me.ken13.TabStop = False
        Me.ken13.Visible = False
        '
        'ken14
        '
        Me.ken14.BackgroundImage = My.Resources.Resources.ken7
        Me.ken14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken14.Location = New System.Drawing.Point(400, 477)
        Me.ken14.Name = "ken14"
        Me.ken14.Size = New System.Drawing.Size(15, 40)
        Me.ken14.TabIndex = 36
        Me.ken14.TabStop = False
        Me.ken14.Visible = False
        '
        'ken15
        '
        Me.ken15.BackgroundImage = My.Resources.Resources.ken01
        Me.ken15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken15.Location = New System.Drawing.Point(453, 466)
        Me.ken15.Name = "ken15"
        Me.ken15.Size = New System.Drawing.Size(15, 40)
        Me.ken15.TabIndex = 37
        Me.ken15.TabStop = False
        Me.ken15.Visible = False
        '
        'ken16
        '
        Me.ken16.BackgroundImage = My.Resources.Resources.ken1
        Me.ken16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken16.Location = New System.Drawing.Point(246, 547)
        Me.ken16.Name = "ken16"
        Me.ken16.Size = New System.Drawing.Size(15, 40)
        Me.ken16.TabIndex = 38
        Me.ken16.TabStop = False
        Me.ken16.Visible = False
        '
        'ken17
        '
        Me.ken17.BackgroundImage = My.Resources.Resources.ken3
        Me.ken17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken17.Location = New System.Drawing.Point(309, 559)
        Me.ken17.Name = "ken17"
        Me.ken17.Size = New System.Drawing.Size(15, 40)
        Me.ken17.TabIndex = 39
        Me.ken17.TabStop = False
        Me.ken17.Visible = False
        '
        'ken18
        '
        Me.ken18.BackgroundImage = My.Resources.Resources.ken4
        Me.ken18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken18.Location = New System.Drawing.Point(371, 559)
        Me.ken18.Name = "ken18"
        Me.ken18.Size = New System.Drawing.Size(15, 40)
        Me.ken18.TabIndex = 40
        Me.ken18.TabStop = False
        Me.ken18.Visible = False
        '
        'ken19
        '
        Me.ken19.BackgroundImage = My.Resources.Resources.ken7
        Me.ken19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ken19.Location = New System.Drawing.Point(432, 547)
        Me.ken19.Name = "ken19"
        Me.ken19.Size = New System.Drawing.Size(15, 40)
        Me.ken19.TabIndex = 41
        Me.ken19.TabStop = False
        Me.ken19.Visible = False
        '
        'p0
        '
        Me.p0.BackgroundImage = My.Resources.Resources.p02
        Me.p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p0.Location = New System.Drawing.Point(29, 211)
        Me.p0.Name = "p0"
        Me.p0.Size = New System.Drawing.Size(39, 40)
        Me.p0.TabIndex = 42
        Me.p0.TabStop = False
        Me.p0.Visible = False
        '
        'p1
        '
        Me.p1.BackgroundImage = My.Resources.Resources.p11
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Location = New System.Drawing.Point(29, 247)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(39, 40)
        Me.p1.TabIndex = 43
        Me.p1.TabStop = False
        Me.p1.Visible = False
        '
        'p2
        '
        Me.p2.BackgroundImage = My.Resources.Resources.p22
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Location = New System.Drawing.Point(29, 293)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(39, 40)
        Me.p2.TabIndex = 44
        Me.p2.TabStop = False
        Me.p2.Visible = False
        '
        'p3
        '
        Me.p3.BackgroundImage = My.Resources.Resources.p31
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Location = New System.Drawing.Point(29, 339)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(39, 40)
        Me.p3.TabIndex = 45
        Me.p3.TabStop = False
        Me.p3.Visible = False
        '
        'p4
        '
        Me.p4.BackgroundImage = My.Resources.Resources.p41
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Location = New System.Drawing.Point(29, 385)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(39, 40)
        Me.p4.TabIndex = 46
        Me.p4.TabStop = False
        Me.p4.Visible = False
        '
        'p5
        '
        Me.p5.BackgroundImage = My.Resources.Resources.p51
        Me.p5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p5.Location = New System.Drawing.Point(29, 431)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(39, 40)
        Me.p5.TabIndex = 47
        Me.p5.TabStop = False
        Me.p5.Visible = False
        '
        'p6
        '
        Me.p6.BackgroundImage = My.Resources.Resources.p61
        Me.p6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p6.Location = New System.Drawing.Point(29, 477)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(39, 40)
        Me.p6.TabIndex = 48
        Me.p6.TabStop = False
        Me.p6.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(412, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 12)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(491, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 12)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(396, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 24)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "いよいよだな!"
        Me.Label2.Visible = False
        '
        're
        '
        Me.re.AutoSize = True
        Me.re.BackColor = System.Drawing.Color.Transparent
        Me.re.Cursor = System.Windows.Forms.Cursors.Hand
        Me.re.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.re.ForeColor = System.Drawing.Color.Navy
        Me.re.Location = New System.Drawing.Point(616, 170)
        Me.re.Name = "re"
        Me.re.Size = New System.Drawing.Size(67, 21)
        Me.re.TabIndex = 52
        Me.re.Text = "Reset"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(585, 135)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(109, 21)
        Me.LinkLabel1.TabIndex = 53
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Homepage"
        '
        'ge
        '
        Me.ge.Interval = 1000
        '
        'ge2
        '
        Me.ge2.Interval = 1000
        '
        'tobi
        '
        Me.tobi.Interval = 50
        '
        'hige2
        '
        Me.hige2.BackColor = System.Drawing.Color.Transparent
        Me.hige2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hige2.Image = My.Resources.Resources.hige2
        Me.hige2.Location = New System.Drawing.Point(27, 559)
        Me.hige2.Name = "hige2"
        Me.hige2.Size = New System.Drawing.Size(41, 37)
        Me.hige2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.hige2.TabIndex = 54
        Me.hige2.TabStop = False
        Me.hige2.Tag = "1"
        Me.hige2.Visible = False
        '
        'ten
        '
        '
        'hige3
        '
        Me.hige3.BackColor = System.Drawing.Color.Transparent
        Me.hige3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hige3.Image = My.Resources.Resources.hige
        Me.hige3.Location = New System.Drawing.Point(27, 603)
        Me.hige3.Name = "hige3"
        Me.hige3.Size = New System.Drawing.Size(41, 37)
        Me.hige3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.hige3.TabIndex = 55
        Me.hige3.TabStop = False
        Me.hige3.Tag = "0"
        Me.hige3.Visible = False
        '
        'tokuten
        '
        Me.tokuten.BackColor = System.Drawing.Color.Transparent
        Me.tokuten.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tokuten.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tokuten.Location = New System.Drawing.Point(119, 211)
        Me.tokuten.Name = "tokuten"
        Me.tokuten.Size = New System.Drawing.Size(52, 30)
        Me.tokuten.TabIndex = 56
        Me.tokuten.Text = "0"
        Me.tokuten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tokuten2
        '
        Me.tokuten2.BackColor = System.Drawing.Color.Transparent
        Me.tokuten2.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tokuten2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tokuten2.Location = New System.Drawing.Point(168, 211)
        Me.tokuten2.Name = "tokuten2"
        Me.tokuten2.Size = New System.Drawing.Size(38, 30)
        Me.tokuten2.TabIndex = 57
        Me.tokuten2.Text = "／"
        Me.tokuten2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tokuten3
        '
        Me.tokuten3.BackColor = System.Drawing.Color.Transparent
        Me.tokuten3.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tokuten3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tokuten3.Location = New System.Drawing.Point(198, 211)
        Me.tokuten3.Name = "tokuten3"
        Me.tokuten3.Size = New System.Drawing.Size(52, 30)
        Me.tokuten3.TabIndex = 58
        Me.tokuten3.Text = "20"
        Me.tokuten3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(42, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 30)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "得点"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'par
        '
        Me.par.AutoSize = True
        Me.par.BackColor = System.Drawing.Color.Transparent
        Me.par.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.par.ForeColor = System.Drawing.Color.Yellow
        Me.par.Location = New System.Drawing.Point(637, 36)
        Me.par.Name = "par"
        Me.par.Size = New System.Drawing.Size(331, 96)
        Me.par.TabIndex = 60
        Me.par.Text = "パーフェクト達成" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "制作　belberix"
        Me.par.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.par.Visible = False
        '
        'parT
        '
        Me.parT.Interval = 50
        '
        'keka
        '
        Me.keka.AutoSize = True
        Me.keka.BackColor = System.Drawing.Color.Transparent
        Me.keka.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keka.ForeColor = System.Drawing.Color.Lime
        Me.keka.Location = New System.Drawing.Point(130, 135)
        Me.keka.Name = "keka"
        Me.keka.Size = New System.Drawing.Size(109, 33)
        Me.keka.TabIndex = 61
        Me.keka.Text = "得点は"
        Me.keka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keka.Visible = False
        '
        'keka2
        '
        Me.keka2.AutoSize = True
        Me.keka2.BackColor = System.Drawing.Color.Transparent
        Me.keka2.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keka2.ForeColor = System.Drawing.Color.Lime
        Me.keka2.Location = New System.Drawing.Point(229, 136)
        Me.keka2.Name = "keka2"
        Me.keka2.Size = New System.Drawing.Size(266, 33)
        Me.keka2.TabIndex = 62
        Me.keka2.Text = "レギュラーランクです"
        Me.keka2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keka2.Visible = False
        '
        'mesT
        '
        Me.mesT.Interval = 3000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DeepPink
        Me.Label4.Location = New System.Drawing.Point(602, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 19)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "読んでね"
        '
        'kurohige
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.p21
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(694, 672)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tokuten3)
        Me.Controls.Add(Me.tokuten2)
        Me.Controls.Add(Me.tokuten)
        Me.Controls.Add(Me.hige3)
        Me.Controls.Add(Me.hige2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.re)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p0)
        Me.Controls.Add(Me.ken19)
        Me.Controls.Add(Me.ken18)
        Me.Controls.Add(Me.ken17)
        Me.Controls.Add(Me.ken16)
        Me.Controls.Add(Me.ken15)
        Me.Controls.Add(Me.ken14)
        Me.Controls.Add(Me.ken13)
        Me.Controls.Add(Me.ken12)
        Me.Controls.Add(Me.ken11)
        Me.Controls.Add(Me.ken10)
        Me.Controls.Add(Me.ken9)
        Me.Controls.Add(Me.ken8)
        Me.Controls.Add(Me.ken7)
        Me.Controls.Add(Me.ken6)
        Me.Controls.Add(Me.ken5)
        Me.Controls.Add(Me.ken4)
        Me.Controls.Add(Me.ken3)
        Me.Controls.Add(Me.ken2)
        Me.Controls.Add(Me.ken1)
        Me.Controls.Add(Me.waku19)
        Me.Controls.Add(Me.waku18)
        Me.Controls.Add(Me.waku17)
        Me.Controls.Add(Me.waku16)
        Me.Controls.Add(Me.waku15)
        Me.Controls.Add(Me.waku14)
        Me.Controls.Add(Me.waku13)
        Me.Controls.Add(Me.waku12)
        Me.Controls.Add(Me.waku11)
        Me.Controls.Add(Me.waku10)
        Me.Controls.Add(Me.waku8)
        Me.Controls.Add(Me.waku9)
        Me.Controls.Add(Me.waku7)
        Me.Controls.Add(Me.waku6)
        Me.Controls.Add(Me.waku5)
        Me.Controls.Add(Me.waku4)
        Me.Controls.Add(Me.waku3)
        Me.Controls.Add(Me.waku2)
        Me.Controls.Add(Me.waku1)
        Me.Controls.Add(Me.ken0)
        Me.Controls.Add(Me.waku0)
        Me.Controls.Add(Me.taru)
        Me.Controls.Add(Me.hige)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.keka2)
        Me.Controls.Add(Me.keka)
        Me.Controls.Add(Me.par)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "kurohige"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "kurohige"
        CType(Me.taru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hige, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ken19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hige2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hige3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents taru As PictureBox
    Friend WithEvents hige As PictureBox
    Friend WithEvents waku0 As Label
    Friend WithEvents ken0 As PictureBox
    Friend WithEvents waku1 As Label
    Friend WithEvents waku2 As Label
    Friend WithEvents waku3 As Label
    Friend WithEvents waku4 As Label
    Friend WithEvents waku5 As Label
    Friend WithEvents waku6 As Label
    Friend WithEvents waku7 As Label
    Friend WithEvents waku9 As Label
    Friend WithEvents waku8 As Label
    Friend WithEvents waku10 As Label
    Friend WithEvents waku11 As Label
    Friend WithEvents waku12 As Label
    Friend WithEvents waku13 As Label
    Friend WithEvents waku14 As Label
    Friend WithEvents waku15 As Label
    Friend WithEvents waku16 As Label
    Friend WithEvents waku17 As Label
    Friend WithEvents waku18 As Label
    Friend WithEvents waku19 As Label
    Friend WithEvents ken1 As PictureBox
    Friend WithEvents ken2 As PictureBox
    Friend WithEvents ken3 As PictureBox
    Friend WithEvents ken4 As PictureBox
    Friend WithEvents ken5 As PictureBox
    Friend WithEvents ken6 As PictureBox
    Friend WithEvents ken7 As PictureBox
    Friend WithEvents ken8 As PictureBox
    Friend WithEvents ken9 As PictureBox
    Friend WithEvents ken10 As PictureBox
    Friend WithEvents ken11 As PictureBox
    Friend WithEvents ken12 As PictureBox
    Friend WithEvents ken13 As PictureBox
    Friend WithEvents ken14 As PictureBox
    Friend WithEvents ken15 As PictureBox
    Friend WithEvents ken16 As PictureBox
    Friend WithEvents ken17 As PictureBox
    Friend WithEvents ken18 As PictureBox
    Friend WithEvents ken19 As PictureBox
    Friend WithEvents p0 As PictureBox
    Friend WithEvents p1 As PictureBox
    Friend WithEvents p2 As PictureBox
    Friend WithEvents p3 As PictureBox
    Friend WithEvents p4 As PictureBox
    Friend WithEvents p5 As PictureBox
    Friend WithEvents p6 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents re As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents ge As Timer
    Friend WithEvents ge2 As Timer
    Friend WithEvents tobi As Timer
    Friend WithEvents hige2 As PictureBox
    Friend WithEvents ten As Timer
    Friend WithEvents hige3 As PictureBox
    Friend WithEvents tokuten As Label
    Friend WithEvents tokuten2 As Label
    Friend WithEvents tokuten3 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents par As Label
    Friend WithEvents parT As Timer
    Friend WithEvents keka As Label
    Friend WithEvents keka2 As Label
    Friend WithEvents mesT As Timer
    Friend WithEvents Label4 As Label
End Class
