Partial Public Class Spyder_game
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The base Form constructor runs first, and the field initializers below run before
    ''' InitializeComponent, so every control exists before any WithEvents handler can fire.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposing is True only for an explicit Dispose call, so the component container is released
    ''' only then; MyBase.Dispose runs in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                ' The eight timers were built with Me.components as their container, so disposing
                ' it also disposes them.
                components.Dispose()
            End If
        End If
        ' The container is released before the base Dispose tears down the form and its child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Can be Nothing, which is why Dispose checks it before disposing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields; assigning a new control to one moves
    ''' its handlers to that control.
    ''' </summary>
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' pic1, pic2 and pic3 and their L, U and R variants are twelve 28x28 boxes stacked at 0,0
    ''' inside a 28x28 pnlSpyder, so only the one that is Visible shows. At start that is pic1, and
    ''' moving the panel moves all of them.
    ''' </summary>
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can change controls
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents Spyder As System.Windows.Forms.Timer
    ''' <summary>
    ''' Sits just under Helpbox, whose Label4 lists the digit commands 4, 5, 6, 8, 1 and 3.
    ''' </summary>
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents pic1U As System.Windows.Forms.PictureBox
    Friend WithEvents pic1L As System.Windows.Forms.PictureBox
    Friend WithEvents pic1R As System.Windows.Forms.PictureBox
    Friend WithEvents pic2U As System.Windows.Forms.PictureBox
    Friend WithEvents pic2R As System.Windows.Forms.PictureBox
    Friend WithEvents pic2L As System.Windows.Forms.PictureBox
    Friend WithEvents pic3U As System.Windows.Forms.PictureBox
    Friend WithEvents pic3L As System.Windows.Forms.PictureBox
    Friend WithEvents pic3R As System.Windows.Forms.PictureBox
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Neither pica1 nor pica2 gets a Location, so both stay at the default 0,0 and hidden until
    ''' code moves and shows them.
    ''' </summary>
    Friend WithEvents pica1 As System.Windows.Forms.PictureBox
    Friend WithEvents pica2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Starts disabled. An Interval of 1 asks for the shortest period, but a Windows Forms timer
    ''' cannot tick faster than the system timer allows.
    ''' </summary>
    Friend WithEvents Draw As System.Windows.Forms.Timer
    Friend WithEvents Attack1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Only this timer and Spyder start with Enabled set. The other six stay idle until something
    ''' enables them.
    ''' </summary>
    Friend WithEvents AI As System.Windows.Forms.Timer
    ''' <summary>
    ''' At 400 ms this period spans about thirteen ticks of Attack1's 30 ms (400 / 30 ≈ 13.3).
    ''' </summary>
    Friend WithEvents endAttack1 As System.Windows.Forms.Timer
    Friend WithEvents eDraw1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The four pice boxes are stacked at 220,220 with only pice1 visible, the same point as Ex and
    ''' Ey.
    ''' </summary>
    Friend WithEvents pice2 As System.Windows.Forms.PictureBox
    Friend WithEvents pice1 As System.Windows.Forms.PictureBox
    Friend WithEvents pice3 As System.Windows.Forms.PictureBox
    Friend WithEvents pice4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Placed at 50,600, the starting E2x and E2y. Its two frames overlap, and only xpic1 starts
    ''' visible.
    ''' </summary>
    Friend WithEvents xpnl As System.Windows.Forms.Panel
    Friend WithEvents xpic2 As System.Windows.Forms.PictureBox
    Friend WithEvents xpic1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The ze1 boxes are five overlapping frames in ze1pnl with only ze1pic1 visible, while ze1pnl
    ''' itself starts hidden.
    ''' </summary>
    Friend WithEvents ze1pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pic3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Same 150 ms period as AI, but it starts disabled.
    ''' </summary>
    Friend WithEvents espyders As System.Windows.Forms.Timer
    ''' <summary>
    ''' The ze2 set has four frames to ze1's five. ze2pnl also starts hidden, with only ze2pic1
    ''' visible.
    ''' </summary>
    Friend WithEvents ze2pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents ze2pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents ze2pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ze2pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pnl As System.Windows.Forms.Panel
    Friend WithEvents ze2pnl As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Area labels are black blocks. In the left column, Area6a (0 to 245), Area6b (245 to
    ''' 490), the hidden lblGate strip (490 to 500) and Area7 (500 to 680) add up to 245 + 245 + 10
    ''' + 180 = 680, the form's full client height. Area1 is the only Area label that starts hidden.
    ''' </summary>
    Friend WithEvents Area2 As System.Windows.Forms.Label
    Friend WithEvents Area1 As System.Windows.Forms.Label
    Friend WithEvents Area6a As System.Windows.Forms.Label
    Friend WithEvents Area5 As System.Windows.Forms.Label
    Friend WithEvents Area4 As System.Windows.Forms.Label
    Friend WithEvents Area6b As System.Windows.Forms.Label
    Friend WithEvents Area7 As System.Windows.Forms.Label
    Friend WithEvents Area3a As System.Windows.Forms.Label
    ''' <summary>
    ''' Shares Panel1's row, with y 270 and height 31.
    ''' </summary>
    Friend WithEvents Black As System.Windows.Forms.Label
    ''' <summary>
    ''' The status strip at 330,270, 590 wide, holding the health and lives labels and the three
    ''' life boxes.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkHelp As System.Windows.Forms.CheckBox
    Friend WithEvents Helpbox As System.Windows.Forms.GroupBox
    Friend WithEvents lblLives As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents chkAI As System.Windows.Forms.CheckBox
    Friend WithEvents btnSaveGame As System.Windows.Forms.Button
    Friend WithEvents btnPauseGame As System.Windows.Forms.Button
    Friend WithEvents btnLoadGame As System.Windows.Forms.Button
    Friend WithEvents txtNameInput As System.Windows.Forms.TextBox
    Friend WithEvents lblNameOutput As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts at "0".
    ''' </summary>
    Friend WithEvents intEnemeysDestroyed As System.Windows.Forms.Label
    Friend WithEvents lblEnemeysDestroyed As System.Windows.Forms.Label
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts at "10", the same as the Health field.
    ''' </summary>
    Friend WithEvents lblintHealth As System.Windows.Forms.Label
    ''' <summary>
    ''' The life boxes sit 25 px apart at x 255, 280 and 305.
    ''' </summary>
    Friend WithEvents picLife3 As System.Windows.Forms.PictureBox
    Friend WithEvents picLife2 As System.Windows.Forms.PictureBox
    Friend WithEvents picLife1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A one-second period, disabled at start.
    ''' </summary>
    Friend WithEvents Damagetime As System.Windows.Forms.Timer
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents SkipLocation As System.Windows.Forms.TextBox
    Friend WithEvents Optionsgb As System.Windows.Forms.GroupBox
    Friend WithEvents chkGM As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The pnlGM panel groups the labels X, Y, ax and ay with DamageClear, SkipLocation and
    ''' VScrollBar1.
    ''' </summary>
    Friend WithEvents pnlGM As System.Windows.Forms.Panel
    Friend WithEvents DamageClear As System.Windows.Forms.Button
    Friend WithEvents lblDamagetrue As System.Windows.Forms.Label
    Friend WithEvents ze1pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents txtlvl1t3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A hidden 330x10 strip at y 490, filling the gap between Area6b and Area7.
    ''' </summary>
    Friend WithEvents lblGate As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts at 900,600, the same values shown in the X and Y labels.
    ''' </summary>
    Friend WithEvents pnlSpyder As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents lblnumlife As System.Windows.Forms.Label
    Friend WithEvents l As System.Windows.Forms.Label
    Friend WithEvents lblpic As System.Windows.Forms.Label
    Friend WithEvents lblctr As System.Windows.Forms.Label
    Friend WithEvents lbla As System.Windows.Forms.Label
    Friend WithEvents ay As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.Label
    Friend WithEvents Y As System.Windows.Forms.Label
    ''' <summary>
    ''' Both ax and ay start with the text "-10".
    ''' </summary>
    Friend WithEvents ax As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Helpbox = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Optionsgb = New System.Windows.Forms.GroupBox()
        Me.chkAI = New System.Windows.Forms.CheckBox()
        Me.chkGM = New System.Windows.Forms.CheckBox()
        Me.chkHelp = New System.Windows.Forms.CheckBox()
        Me.txtlvl1t3 = New System.Windows.Forms.TextBox()
        Me.lblEnemeysDestroyed = New System.Windows.Forms.Label()
        Me.intEnemeysDestroyed = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtNameInput = New System.Windows.Forms.TextBox()
        Me.lblNameOutput = New System.Windows.Forms.Label()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.btnSaveGame = New System.Windows.Forms.Button()
        Me.btnLoadGame = New System.Windows.Forms.Button()
        Me.btnPauseGame = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.pnlGM = New System.Windows.Forms.Panel()
        Me.l = New System.Windows.Forms.Label()
        Me.X = New System.Windows.Forms.Label()
        Me.Y = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lblpic = New System.Windows.Forms.Label()
        Me.lblctr = New System.Windows.Forms.Label()
        Me.lbla = New System.Windows.Forms.Label()
        Me.ax = New System.Windows.Forms.Label()
        Me.ay = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDamagetrue = New System.Windows.Forms.Label()
        Me.DamageClear = New System.Windows.Forms.Button()
        Me.SkipLocation = New System.Windows.Forms.TextBox()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.pnlSpyder = New System.Windows.Forms.Panel()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.pic1L = New System.Windows.Forms.PictureBox()
        Me.pic1U = New System.Windows.Forms.PictureBox()
        Me.pic1R = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.pic2L = New System.Windows.Forms.PictureBox()
        Me.pic2U = New System.Windows.Forms.PictureBox()
        Me.pic2R = New System.Windows.Forms.PictureBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic3L = New System.Windows.Forms.PictureBox()
        Me.pic3U = New System.Windows.Forms.PictureBox()
        Me.pic3R = New System.Windows.Forms.PictureBox()
        Me.pica1 = New System.Windows.Forms.PictureBox()
        Me.pica2 = New System.Windows.Forms.PictureBox()
        Me.Black = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblHealth = New System.Windows.Forms.Label()
        Me.lblintHealth = New System.Windows.Forms.Label()
        Me.lblLives = New System.Windows.Forms.Label()
        Me.lblnumlife = New System.Windows.Forms.Label()
        Me.picLife1 = New System.Windows.Forms.PictureBox()
        Me.picLife2 = New System.Windows.Forms.PictureBox()
        Me.picLife3 = New System.Windows.Forms.PictureBox()
        Me.lblGate = New System.Windows.Forms.Label()
        Me.Area1 = New System.Windows.Forms.Label()
        Me.Area2 = New System.Windows.Forms.Label()
        Me.Area3a = New System.Windows.Forms.Label()
        Me.Area4 = New System.Windows.Forms.Label()
        Me.Area5 = New System.Windows.Forms.Label()
        Me.Area6a = New System.Windows.Forms.Label()
        Me.Area6b = New System.Windows.Forms.Label()
        Me.Area7 = New System.Windows.Forms.Label()
        Me.ze1pnl = New System.Windows.Forms.Panel()
        Me.ze1pic1 = New System.Windows.Forms.PictureBox()
        Me.ze1pic2 = New System.Windows.Forms.PictureBox()
        Me.ze1pic3 = New System.Windows.Forms.PictureBox()
        Me.ze1pic4 = New System.Windows.Forms.PictureBox()
        Me.ze1pic5 = New System.Windows.Forms.PictureBox()
        Me.ze2pnl = New System.Windows.Forms.Panel()
        Me.ze2pic1 = New System.Windows.Forms.PictureBox()
        Me.ze2pic2 = New System.Windows.Forms.PictureBox()
        Me.ze2pic3 = New System.Windows.Forms.PictureBox()
        Me.ze2pic4 = New System.Windows.Forms.PictureBox()
        Me.xpnl = New System.Windows.Forms.Panel()
        Me.xpic1 = New System.Windows.Forms.PictureBox()
        Me.xpic2 = New System.Windows.Forms.PictureBox()
        Me.pice1 = New System.Windows.Forms.PictureBox()
        Me.pice2 = New System.Windows.Forms.PictureBox()
        Me.pice3 = New System.Windows.Forms.PictureBox()
        Me.pice4 = New System.Windows.Forms.PictureBox()
        Me.Spyder = New System.Windows.Forms.Timer(Me.components)
        Me.Draw = New System.Windows.Forms.Timer(Me.components)
        Me.AI = New System.Windows.Forms.Timer(Me.components)
        Me.eDraw1 = New System.Windows.Forms.Timer(Me.components)
        Me.Attack1 = New System.Windows.Forms.Timer(Me.components)
        Me.endAttack1 = New System.Windows.Forms.Timer(Me.components)
        Me.Damagetime = New System.Windows.Forms.Timer(Me.components)
        Me.espyders = New System.Windows.Forms.Timer(Me.components)
        Me.Helpbox.SuspendLayout()
        Me.Optionsgb.SuspendLayout()
        Me.pnlGM.SuspendLayout()
        Me.pnlSpyder.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ze1pnl.SuspendLayout()
        Me.ze2pnl.SuspendLayout()
        Me.xpnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(1010, 150)
        Me.txt1.Size = New System.Drawing.Size(230, 20)
        Me.txt1.TabIndex = 0
        '
        'Helpbox
        '
        Me.Helpbox.Controls.Add(Me.Label4)
        Me.Helpbox.Location = New System.Drawing.Point(1010, 10)
        Me.Helpbox.Size = New System.Drawing.Size(230, 130)
        Me.Helpbox.Text = "Help"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 20)
        Me.Label4.Size = New System.Drawing.Size(210, 100)
        Me.Label4.Text = "Type a command:" & vbCrLf & "4 left     5 down" & vbCrLf & "6 right    8 up" & vbCrLf & "1 punch    3 start"
        '
        'Optionsgb
        '
        Me.Optionsgb.Controls.Add(Me.chkAI)
        Me.Optionsgb.Controls.Add(Me.chkGM)
        Me.Optionsgb.Controls.Add(Me.chkHelp)
        Me.Optionsgb.Controls.Add(Me.txtlvl1t3)
        Me.Optionsgb.Location = New System.Drawing.Point(1010, 180)
        Me.Optionsgb.Size = New System.Drawing.Size(230, 100)
        Me.Optionsgb.Text = "Options"
        '
        'chkAI
        '
        Me.chkAI.Location = New System.Drawing.Point(10, 20)
        Me.chkAI.Size = New System.Drawing.Size(100, 20)
        Me.chkAI.Text = "AI"
        '
        'chkGM
        '
        Me.chkGM.Location = New System.Drawing.Point(10, 45)
        Me.chkGM.Size = New System.Drawing.Size(100, 20)
        Me.chkGM.Text = "GM"
        '
        'chkHelp
        '
        Me.chkHelp.Location = New System.Drawing.Point(10, 70)
        Me.chkHelp.Size = New System.Drawing.Size(100, 20)
        Me.chkHelp.Text = "Help"
        '
        'txtlvl1t3
        '
        Me.txtlvl1t3.Location = New System.Drawing.Point(120, 20)
        Me.txtlvl1t3.Size = New System.Drawing.Size(40, 20)
        Me.txtlvl1t3.Text = "1"
        '
        'lblEnemeysDestroyed
        '
        Me.lblEnemeysDestroyed.Location = New System.Drawing.Point(1010, 290)
        Me.lblEnemeysDestroyed.Size = New System.Drawing.Size(130, 20)
        Me.lblEnemeysDestroyed.Text = "Enemies destroyed"
        '
        'intEnemeysDestroyed
        '
        Me.intEnemeysDestroyed.Location = New System.Drawing.Point(1150, 290)
        Me.intEnemeysDestroyed.Size = New System.Drawing.Size(60, 20)
        Me.intEnemeysDestroyed.Text = "0"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(1010, 320)
        Me.lblName.Size = New System.Drawing.Size(45, 20)
        Me.lblName.Text = "Name"
        '
        'txtNameInput
        '
        Me.txtNameInput.Location = New System.Drawing.Point(1060, 317)
        Me.txtNameInput.Size = New System.Drawing.Size(180, 20)
        '
        'lblNameOutput
        '
        Me.lblNameOutput.Location = New System.Drawing.Point(1010, 345)
        Me.lblNameOutput.Size = New System.Drawing.Size(230, 20)
        '
        'btnNewGame
        '
        Me.btnNewGame.Location = New System.Drawing.Point(1010, 370)
        Me.btnNewGame.Size = New System.Drawing.Size(110, 25)
        Me.btnNewGame.Text = "New Game"
        '
        'btnSaveGame
        '
        Me.btnSaveGame.Location = New System.Drawing.Point(1130, 370)
        Me.btnSaveGame.Size = New System.Drawing.Size(110, 25)
        Me.btnSaveGame.Text = "Save Game"
        '
        'btnLoadGame
        '
        Me.btnLoadGame.Location = New System.Drawing.Point(1010, 400)
        Me.btnLoadGame.Size = New System.Drawing.Size(110, 25)
        Me.btnLoadGame.Text = "Load Game"
        '
        'btnPauseGame
        '
        Me.btnPauseGame.Location = New System.Drawing.Point(1130, 400)
        Me.btnPauseGame.Size = New System.Drawing.Size(110, 25)
        Me.btnPauseGame.Text = "Pause Game"
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(1010, 430)
        Me.btnContinue.Size = New System.Drawing.Size(110, 25)
        Me.btnContinue.Text = "Continue"
        '
        'btnRestart
        '
        Me.btnRestart.Location = New System.Drawing.Point(1130, 430)
        Me.btnRestart.Size = New System.Drawing.Size(110, 25)
        Me.btnRestart.Text = "Restart"
        '
        'pnlGM
        '
        Me.pnlGM.Controls.Add(Me.l)
        Me.pnlGM.Controls.Add(Me.X)
        Me.pnlGM.Controls.Add(Me.Y)
        Me.pnlGM.Controls.Add(Me.lbl3)
        Me.pnlGM.Controls.Add(Me.lblpic)
        Me.pnlGM.Controls.Add(Me.lblctr)
        Me.pnlGM.Controls.Add(Me.lbla)
        Me.pnlGM.Controls.Add(Me.ax)
        Me.pnlGM.Controls.Add(Me.ay)
        Me.pnlGM.Controls.Add(Me.Label1)
        Me.pnlGM.Controls.Add(Me.lblDamagetrue)
        Me.pnlGM.Controls.Add(Me.DamageClear)
        Me.pnlGM.Controls.Add(Me.SkipLocation)
        Me.pnlGM.Controls.Add(Me.VScrollBar1)
        Me.pnlGM.Location = New System.Drawing.Point(1010, 465)
        Me.pnlGM.Size = New System.Drawing.Size(230, 210)
        '
        'l
        '
        Me.l.Location = New System.Drawing.Point(5, 5)
        Me.l.Size = New System.Drawing.Size(190, 20)
        Me.l.Text = "GM"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(5, 30)
        Me.X.Size = New System.Drawing.Size(45, 20)
        Me.X.Text = "900"
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(55, 30)
        Me.Y.Size = New System.Drawing.Size(45, 20)
        Me.Y.Text = "600"
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(105, 30)
        Me.lbl3.Size = New System.Drawing.Size(45, 20)
        '
        'lblpic
        '
        Me.lblpic.Location = New System.Drawing.Point(155, 30)
        Me.lblpic.Size = New System.Drawing.Size(45, 20)
        '
        'lblctr
        '
        Me.lblctr.Location = New System.Drawing.Point(5, 55)
        Me.lblctr.Size = New System.Drawing.Size(45, 20)
        '
        'lbla
        '
        Me.lbla.Location = New System.Drawing.Point(55, 55)
        Me.lbla.Size = New System.Drawing.Size(45, 20)
        '
        'ax
        '
        Me.ax.Location = New System.Drawing.Point(105, 55)
        Me.ax.Size = New System.Drawing.Size(45, 20)
        Me.ax.Text = "-10"
        '
        'ay
        '
        Me.ay.Location = New System.Drawing.Point(155, 55)
        Me.ay.Size = New System.Drawing.Size(45, 20)
        Me.ay.Text = "-10"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 80)
        Me.Label1.Size = New System.Drawing.Size(45, 20)
        '
        'lblDamagetrue
        '
        Me.lblDamagetrue.Location = New System.Drawing.Point(55, 80)
        Me.lblDamagetrue.Size = New System.Drawing.Size(90, 20)
        '
        'DamageClear
        '
        Me.DamageClear.Location = New System.Drawing.Point(5, 110)
        Me.DamageClear.Size = New System.Drawing.Size(100, 25)
        Me.DamageClear.Text = "Damage Clear"
        '
        'SkipLocation
        '
        Me.SkipLocation.Location = New System.Drawing.Point(115, 112)
        Me.SkipLocation.Size = New System.Drawing.Size(60, 20)
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(205, 5)
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 195)
        '
        'pnlSpyder
        '
        Me.pnlSpyder.Controls.Add(Me.pic1)
        Me.pnlSpyder.Controls.Add(Me.pic1L)
        Me.pnlSpyder.Controls.Add(Me.pic1U)
        Me.pnlSpyder.Controls.Add(Me.pic1R)
        Me.pnlSpyder.Controls.Add(Me.pic2)
        Me.pnlSpyder.Controls.Add(Me.pic2L)
        Me.pnlSpyder.Controls.Add(Me.pic2U)
        Me.pnlSpyder.Controls.Add(Me.pic2R)
        Me.pnlSpyder.Controls.Add(Me.pic3)
        Me.pnlSpyder.Controls.Add(Me.pic3L)
        Me.pnlSpyder.Controls.Add(Me.pic3U)
        Me.pnlSpyder.Controls.Add(Me.pic3R)
        Me.pnlSpyder.Location = New System.Drawing.Point(900, 600)
        Me.pnlSpyder.Size = New System.Drawing.Size(28, 28)
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.DarkRed
        Me.pic1.Location = New System.Drawing.Point(0, 0)
        Me.pic1.Size = New System.Drawing.Size(28, 28)
        '
        'pic1L
        '
        Me.pic1L.BackColor = System.Drawing.Color.DarkRed
        Me.pic1L.Location = New System.Drawing.Point(0, 0)
        Me.pic1L.Size = New System.Drawing.Size(28, 28)
        Me.pic1L.Visible = False
        '
        'pic1U
        '
        Me.pic1U.BackColor = System.Drawing.Color.DarkRed
        Me.pic1U.Location = New System.Drawing.Point(0, 0)
        Me.pic1U.Size = New System.Drawing.Size(28, 28)
        Me.pic1U.Visible = False
        '
        'pic1R
        '
        Me.pic1R.BackColor = System.Drawing.Color.DarkRed
        Me.pic1R.Location = New System.Drawing.Point(0, 0)
        Me.pic1R.Size = New System.Drawing.Size(28, 28)
        Me.pic1R.Visible = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.Color.Red
        Me.pic2.Location = New System.Drawing.Point(0, 0)
        Me.pic2.Size = New System.Drawing.Size(28, 28)
        Me.pic2.Visible = False
        '
        'pic2L
        '
        Me.pic2L.BackColor = System.Drawing.Color.Red
        Me.pic2L.Location = New System.Drawing.Point(0, 0)
        Me.pic2L.Size = New System.Drawing.Size(28, 28)
        Me.pic2L.Visible = False
        '
        'pic2U
        '
        Me.pic2U.BackColor = System.Drawing.Color.Red
        Me.pic2U.Location = New System.Drawing.Point(0, 0)
        Me.pic2U.Size = New System.Drawing.Size(28, 28)
        Me.pic2U.Visible = False
        '
        'pic2R
        '
        Me.pic2R.BackColor = System.Drawing.Color.Red
        Me.pic2R.Location = New System.Drawing.Point(0, 0)
        Me.pic2R.Size = New System.Drawing.Size(28, 28)
        Me.pic2R.Visible = False
        '
        'pic3
        '
        Me.pic3.BackColor = System.Drawing.Color.Firebrick
        Me.pic3.Location = New System.Drawing.Point(0, 0)
        Me.pic3.Size = New System.Drawing.Size(28, 28)
        Me.pic3.Visible = False
        '
        'pic3L
        '
        Me.pic3L.BackColor = System.Drawing.Color.Firebrick
        Me.pic3L.Location = New System.Drawing.Point(0, 0)
        Me.pic3L.Size = New System.Drawing.Size(28, 28)
        Me.pic3L.Visible = False
        '
        'pic3U
        '
        Me.pic3U.BackColor = System.Drawing.Color.Firebrick
        Me.pic3U.Location = New System.Drawing.Point(0, 0)
        Me.pic3U.Size = New System.Drawing.Size(28, 28)
        Me.pic3U.Visible = False
        '
        'pic3R
        '
        Me.pic3R.BackColor = System.Drawing.Color.Firebrick
        Me.pic3R.Location = New System.Drawing.Point(0, 0)
        Me.pic3R.Size = New System.Drawing.Size(28, 28)
        Me.pic3R.Visible = False
        '
        'pica1
        '
        Me.pica1.BackColor = System.Drawing.Color.Blue
        Me.pica1.Size = New System.Drawing.Size(10, 10)
        Me.pica1.Visible = False
        '
        'pica2
        '
        Me.pica2.BackColor = System.Drawing.Color.Cyan
        Me.pica2.Size = New System.Drawing.Size(10, 10)
        Me.pica2.Visible = False
        '
        'Black
        '
        Me.Black.BackColor = System.Drawing.Color.Black
        Me.Black.Location = New System.Drawing.Point(951, 270)
        Me.Black.Size = New System.Drawing.Size(49, 31)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Controls.Add(Me.lblHealth)
        Me.Panel1.Controls.Add(Me.lblintHealth)
        Me.Panel1.Controls.Add(Me.lblLives)
        Me.Panel1.Controls.Add(Me.lblnumlife)
        Me.Panel1.Controls.Add(Me.picLife1)
        Me.Panel1.Controls.Add(Me.picLife2)
        Me.Panel1.Controls.Add(Me.picLife3)
        Me.Panel1.Location = New System.Drawing.Point(330, 270)
        Me.Panel1.Size = New System.Drawing.Size(590, 31)
        '
        'lblHealth
        '
        Me.lblHealth.ForeColor = System.Drawing.Color.White
        Me.lblHealth.Location = New System.Drawing.Point(10, 8)
        Me.lblHealth.Size = New System.Drawing.Size(55, 15)
        Me.lblHealth.Text = "Health"
        '
        'lblintHealth
        '
        Me.lblintHealth.ForeColor = System.Drawing.Color.White
        Me.lblintHealth.Location = New System.Drawing.Point(70, 8)
        Me.lblintHealth.Size = New System.Drawing.Size(55, 15)
        Me.lblintHealth.Text = "10"
        '
        'lblLives
        '
        Me.lblLives.ForeColor = System.Drawing.Color.White
        Me.lblLives.Location = New System.Drawing.Point(130, 8)
        Me.lblLives.Size = New System.Drawing.Size(55, 15)
        Me.lblLives.Text = "Lives"
        '
        'lblnumlife
        '
        Me.lblnumlife.ForeColor = System.Drawing.Color.White
        Me.lblnumlife.Location = New System.Drawing.Point(190, 8)
        Me.lblnumlife.Size = New System.Drawing.Size(55, 15)
        Me.lblnumlife.Text = "3"
        '
        'picLife1
        '
        Me.picLife1.BackColor = System.Drawing.Color.Red
        Me.picLife1.Location = New System.Drawing.Point(255, 5)
        Me.picLife1.Size = New System.Drawing.Size(20, 20)
        '
        'picLife2
        '
        Me.picLife2.BackColor = System.Drawing.Color.Red
        Me.picLife2.Location = New System.Drawing.Point(280, 5)
        Me.picLife2.Size = New System.Drawing.Size(20, 20)
        '
        'picLife3
        '
        Me.picLife3.BackColor = System.Drawing.Color.Red
        Me.picLife3.Location = New System.Drawing.Point(305, 5)
        Me.picLife3.Size = New System.Drawing.Size(20, 20)
        '
        'lblGate
        '
        Me.lblGate.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.lblGate.Location = New System.Drawing.Point(0, 490)
        Me.lblGate.Size = New System.Drawing.Size(330, 10)
        Me.lblGate.Visible = False
        '
        'Area1
        '
        Me.Area1.BackColor = System.Drawing.Color.Black
        Me.Area1.Location = New System.Drawing.Point(330, 301)
        Me.Area1.Size = New System.Drawing.Size(670, 379)
        Me.Area1.Visible = False
        '
        'Area2
        '
        Me.Area2.BackColor = System.Drawing.Color.Black
        Me.Area2.Location = New System.Drawing.Point(741, 121)
        Me.Area2.Size = New System.Drawing.Size(259, 149)
        '
        'Area3a
        '
        Me.Area3a.BackColor = System.Drawing.Color.Black
        Me.Area3a.Location = New System.Drawing.Point(616, 121)
        Me.Area3a.Size = New System.Drawing.Size(90, 149)
        '
        'Area4
        '
        Me.Area4.BackColor = System.Drawing.Color.Black
        Me.Area4.Location = New System.Drawing.Point(361, 0)
        Me.Area4.Size = New System.Drawing.Size(639, 81)
        '
        'Area5
        '
        Me.Area5.BackColor = System.Drawing.Color.Black
        Me.Area5.Location = New System.Drawing.Point(361, 121)
        Me.Area5.Size = New System.Drawing.Size(225, 149)
        '
        'Area6a
        '
        Me.Area6a.BackColor = System.Drawing.Color.Black
        Me.Area6a.Location = New System.Drawing.Point(0, 0)
        Me.Area6a.Size = New System.Drawing.Size(330, 245)
        '
        'Area6b
        '
        Me.Area6b.BackColor = System.Drawing.Color.Black
        Me.Area6b.Location = New System.Drawing.Point(0, 245)
        Me.Area6b.Size = New System.Drawing.Size(330, 245)
        '
        'Area7
        '
        Me.Area7.BackColor = System.Drawing.Color.Black
        Me.Area7.Location = New System.Drawing.Point(0, 500)
        Me.Area7.Size = New System.Drawing.Size(330, 180)
        '
        'ze1pnl
        '
        Me.ze1pnl.Controls.Add(Me.ze1pic1)
        Me.ze1pnl.Controls.Add(Me.ze1pic2)
        Me.ze1pnl.Controls.Add(Me.ze1pic3)
        Me.ze1pnl.Controls.Add(Me.ze1pic4)
        Me.ze1pnl.Controls.Add(Me.ze1pic5)
        Me.ze1pnl.Location = New System.Drawing.Point(750, 530)
        Me.ze1pnl.Size = New System.Drawing.Size(20, 20)
        Me.ze1pnl.Visible = False
        '
        'ze1pic1
        '
        Me.ze1pic1.BackColor = System.Drawing.Color.Green
        Me.ze1pic1.Location = New System.Drawing.Point(0, 0)
        Me.ze1pic1.Size = New System.Drawing.Size(20, 20)
        '
        'ze1pic2
        '
        Me.ze1pic2.BackColor = System.Drawing.Color.LimeGreen
        Me.ze1pic2.Location = New System.Drawing.Point(0, 0)
        Me.ze1pic2.Size = New System.Drawing.Size(20, 20)
        Me.ze1pic2.Visible = False
        '
        'ze1pic3
        '
        Me.ze1pic3.BackColor = System.Drawing.Color.DarkGreen
        Me.ze1pic3.Location = New System.Drawing.Point(0, 0)
        Me.ze1pic3.Size = New System.Drawing.Size(20, 20)
        Me.ze1pic3.Visible = False
        '
        'ze1pic4
        '
        Me.ze1pic4.BackColor = System.Drawing.Color.SeaGreen
        Me.ze1pic4.Location = New System.Drawing.Point(0, 0)
        Me.ze1pic4.Size = New System.Drawing.Size(20, 20)
        Me.ze1pic4.Visible = False
        '
        'ze1pic5
        '
        Me.ze1pic5.BackColor = System.Drawing.Color.Lime
        Me.ze1pic5.Location = New System.Drawing.Point(0, 0)
        Me.ze1pic5.Size = New System.Drawing.Size(20, 20)
        Me.ze1pic5.Visible = False
        '
        'ze2pnl
        '
        Me.ze2pnl.Controls.Add(Me.ze2pic1)
        Me.ze2pnl.Controls.Add(Me.ze2pic2)
        Me.ze2pnl.Controls.Add(Me.ze2pic3)
        Me.ze2pnl.Controls.Add(Me.ze2pic4)
        Me.ze2pnl.Location = New System.Drawing.Point(910, 400)
        Me.ze2pnl.Size = New System.Drawing.Size(20, 20)
        Me.ze2pnl.Visible = False
        '
        'ze2pic1
        '
        Me.ze2pic1.BackColor = System.Drawing.Color.Olive
        Me.ze2pic1.Location = New System.Drawing.Point(0, 0)
        Me.ze2pic1.Size = New System.Drawing.Size(20, 20)
        '
        'ze2pic2
        '
        Me.ze2pic2.BackColor = System.Drawing.Color.YellowGreen
        Me.ze2pic2.Location = New System.Drawing.Point(0, 0)
        Me.ze2pic2.Size = New System.Drawing.Size(20, 20)
        Me.ze2pic2.Visible = False
        '
        'ze2pic3
        '
        Me.ze2pic3.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.ze2pic3.Location = New System.Drawing.Point(0, 0)
        Me.ze2pic3.Size = New System.Drawing.Size(20, 20)
        Me.ze2pic3.Visible = False
        '
        'ze2pic4
        '
        Me.ze2pic4.BackColor = System.Drawing.Color.OliveDrab
        Me.ze2pic4.Location = New System.Drawing.Point(0, 0)
        Me.ze2pic4.Size = New System.Drawing.Size(20, 20)
        Me.ze2pic4.Visible = False
        '
        'xpnl
        '
        Me.xpnl.Controls.Add(Me.xpic1)
        Me.xpnl.Controls.Add(Me.xpic2)
        Me.xpnl.Location = New System.Drawing.Point(50, 600)
        Me.xpnl.Size = New System.Drawing.Size(20, 20)
        '
        'xpic1
        '
        Me.xpic1.BackColor = System.Drawing.Color.Purple
        Me.xpic1.Location = New System.Drawing.Point(0, 0)
        Me.xpic1.Size = New System.Drawing.Size(20, 20)
        '
        'xpic2
        '
        Me.xpic2.BackColor = System.Drawing.Color.MediumPurple
        Me.xpic2.Location = New System.Drawing.Point(0, 0)
        Me.xpic2.Size = New System.Drawing.Size(20, 20)
        Me.xpic2.Visible = False
        '
        'pice1
        '
        Me.pice1.BackColor = System.Drawing.Color.DarkOrange
        Me.pice1.Location = New System.Drawing.Point(220, 220)
        Me.pice1.Size = New System.Drawing.Size(20, 20)
        '
        'pice2
        '
        Me.pice2.BackColor = System.Drawing.Color.Orange
        Me.pice2.Location = New System.Drawing.Point(220, 220)
        Me.pice2.Size = New System.Drawing.Size(20, 20)
        Me.pice2.Visible = False
        '
        'pice3
        '
        Me.pice3.BackColor = System.Drawing.Color.Gold
        Me.pice3.Location = New System.Drawing.Point(220, 220)
        Me.pice3.Size = New System.Drawing.Size(20, 20)
        Me.pice3.Visible = False
        '
        'pice4
        '
        Me.pice4.BackColor = System.Drawing.Color.Yellow
        Me.pice4.Location = New System.Drawing.Point(220, 220)
        Me.pice4.Size = New System.Drawing.Size(20, 20)
        Me.pice4.Visible = False
        '
        'Spyder
        '
        Me.Spyder.Enabled = True
        Me.Spyder.Interval = 20
        '
        'Draw
        '
        Me.Draw.Interval = 1
        '
        'AI
        '
        Me.AI.Enabled = True
        Me.AI.Interval = 150
        '
        'eDraw1
        '
        Me.eDraw1.Interval = 10
        '
        'Attack1
        '
        Me.Attack1.Interval = 30
        '
        'endAttack1
        '
        Me.endAttack1.Interval = 400
        '
        'Damagetime
        '
        Me.Damagetime.Interval = 1000
        '
        'espyders
        '
        Me.espyders.Interval = 150
        '
        'Spyder_game
        '
        Me.ClientSize = New System.Drawing.Size(1250, 680)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Helpbox)
        Me.Controls.Add(Me.Optionsgb)
        Me.Controls.Add(Me.lblEnemeysDestroyed)
        Me.Controls.Add(Me.intEnemeysDestroyed)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtNameInput)
        Me.Controls.Add(Me.lblNameOutput)
        Me.Controls.Add(Me.btnNewGame)
        Me.Controls.Add(Me.btnSaveGame)
        Me.Controls.Add(Me.btnLoadGame)
        Me.Controls.Add(Me.btnPauseGame)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnRestart)
        Me.Controls.Add(Me.pnlGM)
        Me.Controls.Add(Me.pnlSpyder)
        Me.Controls.Add(Me.pica1)
        Me.Controls.Add(Me.pica2)
        Me.Controls.Add(Me.Black)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblGate)
        Me.Controls.Add(Me.Area1)
        Me.Controls.Add(Me.Area2)
        Me.Controls.Add(Me.Area3a)
        Me.Controls.Add(Me.Area4)
        Me.Controls.Add(Me.Area5)
        Me.Controls.Add(Me.Area6a)
        Me.Controls.Add(Me.Area6b)
        Me.Controls.Add(Me.Area7)
        Me.Controls.Add(Me.ze1pnl)
        Me.Controls.Add(Me.ze2pnl)
        Me.Controls.Add(Me.xpnl)
        Me.Controls.Add(Me.pice1)
        Me.Controls.Add(Me.pice2)
        Me.Controls.Add(Me.pice3)
        Me.Controls.Add(Me.pice4)
        Me.Text = "Spyder"
        Me.xpnl.ResumeLayout(False)
        Me.ze2pnl.ResumeLayout(False)
        Me.ze1pnl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlSpyder.ResumeLayout(False)
        Me.pnlGM.ResumeLayout(False)
        Me.Optionsgb.ResumeLayout(False)
        Me.Helpbox.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


#End Region

#Region " Code "
    ''' <summary>
    ''' Starts at 1, the same value as txtlvl1t3's initial text.
    ''' </summary>
    Private map_location As Integer = 1
    ''' <summary>
    ''' With no As clause this field is Object holding a boxed Integer, so arithmetic and
    ''' comparisons on it are late bound.
    ''' </summary>
    Private Health = 10
    Private derection As Integer = 0
    Private a1hit As Integer = 0
    ''' <summary>
    ''' Also typed Object and starts as Nothing until something is assigned.
    ''' </summary>
    Private epic1
    Private damage As Boolean = False
    ''' <summary>
    ''' Three lives at the start, matching the three life pictures picLife1 to picLife3.
    ''' </summary>
    Private numlife As Integer = 3
    Private flag As Boolean = False
    Private ctr1st As Boolean = False
    Private ctr1 As Integer = 1
    ''' <summary>
    ''' No initializer, so it starts at the Integer default of 0, unlike ctr1, which starts at 1.
    ''' </summary>
    Private ctr2 As Integer
    Private zf As Integer 'zf= wanderer frame (xpic1 or xpic2)
    Private Ep As Integer 'ep= wanderers' step direction, 1 to 4
    ''' <summary>
    ''' Ex and Ey start at 220, matching the designer Location of the pice boxes.
    ''' </summary>
    Private Ex As Integer = 220
    Private Ey As Integer = 220
    ''' <summary>
    ''' E2x and E2y start at 50,600, matching xpnl's Location.
    ''' </summary>
    Private E2x As Integer = 50
    Private E2y As Integer = 600
    ''' <summary>
    ''' Typed Object like Health. It starts at 10, the same as the player's health.
    ''' </summary>
    Private zehealth2 = 10
    ''' <summary>
    ''' ze2x1 and ze2y1 start at 910,400, matching ze2pnl's Location.
    ''' </summary>
    Private ze2x1 As Integer = 910
    Private ze2y1 As Integer = 400
    ''' <summary>
    ''' ze2p1 and ze2p2 start at 0, while their ze1 counterparts start at 1.
    ''' </summary>
    Private ze2p1 As Integer
    Private ze2p2 As Integer
    Private zeflag2 As Boolean = False
    ''' <summary>
    ''' Typed Object like zehealth2, so it is also late bound.
    ''' </summary>
    Private zehealth1 = 10
    ''' <summary>
    ''' zex1 and zey1 start at 750,530, matching ze1pnl's Location.
    ''' </summary>
    Private zex1 As Integer = 750
    Private zey1 As Integer = 530
    ''' <summary>
    ''' Starts at 1, not 0; keep this in mind when comparing it with ze2p1.
    ''' </summary>
    Private ze1p1 As Integer = 1
    Private ze1p2 As Integer = 1
    ''' <summary>
    ''' Starts False, like zeflag2.
    ''' </summary>
    Private zeflag1 As Boolean = False

#End Region

End Class
