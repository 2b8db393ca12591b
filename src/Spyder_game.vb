Partial Public Class Spyder_game
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
                components.Dispose()
            End If
        End If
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
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can change controls
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents Spyder As System.Windows.Forms.Timer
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
    Friend WithEvents pica1 As System.Windows.Forms.PictureBox
    Friend WithEvents pica2 As System.Windows.Forms.PictureBox
    Friend WithEvents Draw As System.Windows.Forms.Timer
    Friend WithEvents Attack1 As System.Windows.Forms.Timer
    Friend WithEvents AI As System.Windows.Forms.Timer
    Friend WithEvents endAttack1 As System.Windows.Forms.Timer
    Friend WithEvents eDraw1 As System.Windows.Forms.Timer
    Friend WithEvents pice2 As System.Windows.Forms.PictureBox
    Friend WithEvents pice1 As System.Windows.Forms.PictureBox
    Friend WithEvents pice3 As System.Windows.Forms.PictureBox
    Friend WithEvents pice4 As System.Windows.Forms.PictureBox
    Friend WithEvents xpnl As System.Windows.Forms.Panel
    Friend WithEvents xpic2 As System.Windows.Forms.PictureBox
    Friend WithEvents xpic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents espyders As System.Windows.Forms.Timer
    Friend WithEvents ze2pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents ze2pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents ze2pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ze2pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ze1pnl As System.Windows.Forms.Panel
    Friend WithEvents ze2pnl As System.Windows.Forms.Panel
    Friend WithEvents Area2 As System.Windows.Forms.Label
    Friend WithEvents Area1 As System.Windows.Forms.Label
    Friend WithEvents Area6a As System.Windows.Forms.Label
    Friend WithEvents Area5 As System.Windows.Forms.Label
    Friend WithEvents Area4 As System.Windows.Forms.Label
    Friend WithEvents Area6b As System.Windows.Forms.Label
    Friend WithEvents Area7 As System.Windows.Forms.Label
    Friend WithEvents Area3a As System.Windows.Forms.Label
    Friend WithEvents Black As System.Windows.Forms.Label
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
    Friend WithEvents intEnemeysDestroyed As System.Windows.Forms.Label
    Friend WithEvents lblEnemeysDestroyed As System.Windows.Forms.Label
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents lblintHealth As System.Windows.Forms.Label
    Friend WithEvents picLife3 As System.Windows.Forms.PictureBox
    Friend WithEvents picLife2 As System.Windows.Forms.PictureBox
    Friend WithEvents picLife1 As System.Windows.Forms.PictureBox
    Friend WithEvents Damagetime As System.Windows.Forms.Timer
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents SkipLocation As System.Windows.Forms.TextBox
    Friend WithEvents Optionsgb As System.Windows.Forms.GroupBox
    Friend WithEvents chkGM As System.Windows.Forms.CheckBox
    Friend WithEvents pnlGM As System.Windows.Forms.Panel
    Friend WithEvents DamageClear As System.Windows.Forms.Button
    Friend WithEvents lblDamagetrue As System.Windows.Forms.Label
    Friend WithEvents ze1pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents txtlvl1t3 As System.Windows.Forms.TextBox
    Friend WithEvents lblGate As System.Windows.Forms.Label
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
    Friend WithEvents ax As System.Windows.Forms.Label

#End Region

#Region " Code "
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
    Private zf As Integer 'zf= zombie flag
    Private Ep As Integer 'ep= enemy picture(for picture box#s)
    Private Ex As Integer = 220
    Private Ey As Integer = 220
    Private E2x As Integer = 50
    Private E2y As Integer = 600
    ''' <summary>
    ''' Typed Object like Health. It starts at 10, the same as the player's health.
    ''' </summary>
    Private zehealth2 = 10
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
    Private zex1 As Integer = 750
    Private zey1 As Integer = 530
    ''' <summary>
    ''' Starts at 1, not 0; keep this in mind when comparing it with ze2p1.
    ''' </summary>
    Private ze1p1 As Integer = 1
    Private ze1p2 As Integer = 1
    Private zeflag1 As Boolean = False

#End Region

End Class
