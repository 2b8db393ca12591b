' Runs the game's timer-driven loop on the form. Spyder_Tick reads a numeric code from txt1 and
' moves the character one pixel inside a clamped field, starts an attack or restarts a round, then
' applies contact damage and lives. Attack1 and endAttack1 carry a punch 5 pixels a tick in the
' last direction and then park it. AI and eDraw1 random-walk and redraw the Ex/Ey and E2x/E2y
' enemies, while espyders drives the two zombies through enemy1 and enemy2. Each zombie checks
' punch hits, takes a random 5-pixel step that its border routine can veto, and cycles frames by
' level. Positions and state pass through form fields and through control Text values such as X,
' Y, ax, ay and lbla, read back with Val.
Partial Public Class Spyder_game
    Inherits System.Windows.Forms.Form

#Region "Move Character"

    Private Sub Spyder_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spyder.Tick

        '****** Move Left ******
        If Val(txt1.Text) = 4 Then

            ' Moves one pixel left and clamps at 0, so an X of 0 becomes -1 and then 0. When
            ' border() leaves flag True, the pixel is put back and a blocked step leaves X where
            ' it was.
            X.Text = Val(X.Text) - 1
            If Val(X.Text) < 0 Then X.Text = 0

            border()
            If flag = True Then
                X.Text = Val(X.Text) + 1
            End If
            ' derection keeps the last attempted direction even when the step was undone, so a
            ' later attack (code 1) faces the way the player pressed.
            derection = 4
            Draw.Enabled = True
        End If

        '****** Move Down ******
        If Val(txt1.Text) = 5 Then

            ' Down steps clamp at 652, keeping Y in 0..652; a step from 652 gives 653, then 652.
            Y.Text = Val(Y.Text) + 1
            If Val(Y.Text) > 652 Then Y.Text = 652

            border()
            If flag = True Then

                Y.Text = Val(Y.Text) - 1

            End If
            derection = 5
            Draw.Enabled = True
        End If

        '****** Move Right ******
        If Val(txt1.Text) = 6 Then

            ' Right steps clamp X at 972, the largest corner position the character panel is given
            ' across.
            X.Text = Val(X.Text) + 1
            If Val(X.Text) > 972 Then X.Text = 972

            border()

            If flag = True Then
                X.Text = Val(X.Text) - 1

            End If
            derection = 6
            Draw.Enabled = True
        End If

        '****** Move Up ******
        If Val(txt1.Text) = 8 Then
            Y.Text = Val(Y.Text) - 1

            If Val(Y.Text) < 0 Then Y.Text = 0

            border()
            If flag = True Then
                Y.Text = Val(Y.Text) + 1
            End If
            derection = 8
            Draw.Enabled = True
        End If

        '****** Attack ******
        If Val(txt1.Text) = 1 Then
            ' The attack snapshots the direction and current position into lbla, ax and ay, so
            ' Attack1 advances from that starting point rather than following the character.
            lbla.Text = derection
            ax.Text = Val(X.Text)
            ay.Text = Val(Y.Text)
            Attack1.Enabled = True
            ' Disabling and re-enabling endAttack1 restarts its interval, so the attack ends one
            ' full interval after the latest press.
            endAttack1.Enabled = False
            endAttack1.Enabled = True
        End If
        If Val(txt1.Text) = 3 Then

            ' Code 3 starts or restarts a round. It switches on the zombie timer and re-enables
            ' both zombie panels, so espyders_Tick calls enemy1 and enemy2 again. It also refills
            ' health, zombie health and the three lives.
            ctr1st = True
            espyders.Enabled = True
            ze1pnl.Enabled = True
            ze1pnl.Visible = True

            ze2pnl.Enabled = True
            ze2pnl.Visible = True

            zehealth1 = 10
            zehealth2 = 10
            Health = 10

            numlife = 3
            picLife1.Visible = True
            picLife2.Visible = True
            picLife3.Visible = True

        End If

        ' The panel is placed every tick, even with no input, so X.Text and Y.Text alone decide
        ' the character's position.
        pnlSpyder.Location = New Point(Val(X.Text), Val(Y.Text))

        lblpic.Text = txt1.Text

        '--- enemy1--
        If zex1 >= Val(X.Text) - 20 And zex1 <= Val(X.Text) + 20 And zey1 >= Val(Y.Text) - 20 And zey1 <= Val(Y.Text) + 20 And damage = False Then
            ' Reached when zombie 1 is within 20 pixels on both axes and no damage window is open;
            ' for example X of 100 and zex1 of 115 overlap, because 115 lies in 80..120. A zombie
            ' parked at 1001 can never touch, since X never exceeds 972 and 972 + 20 is 992.
            Health = Health - 5
            damage = True
            lblDamagetrue.Text = damage
            Damagetime.Enabled = True
        End If

        '--- enemy2--
        If ze2x1 >= Val(X.Text) - 20 And ze2x1 <= Val(X.Text) + 20 And ze2y1 >= Val(Y.Text) - 20 And ze2y1 <= Val(Y.Text) + 20 And damage = False Then
            ' If zombie 1 already hit this tick, damage is True and this is skipped, so touching
            ' both costs 5 only once per Damagetime interval.
            Health = Health - 5
            damage = True
            lblDamagetrue.Text = damage
            Damagetime.Enabled = True
        End If

        lblintHealth.Text = Health
        ' Losing all health costs one life. With numlife 3, picLife3 is hidden, health is refilled
        ' to 10 and numlife drops to 2; only counts 1 to 3 refill health.
        If Health <= 0 Then
            If numlife = 1 Then
                picLife1.Visible = False
                Health = 10
            End If
            If numlife = 2 Then
                picLife2.Visible = False
                Health = 10
            End If
            If numlife = 3 Then
                picLife3.Visible = False
                Health = 10
            End If

            numlife = numlife - 1
            lblnumlife.Text = numlife

        End If
        ' Clearing to a space makes Val return 0, which matches no code, so a code is acted on
        ' once per time it is written.
        txt1.Text = " "
        ' flag is cleared only here, after all movement, so each tick's border() check starts from
        ' False.
        flag = False
    End Sub

    Private Sub Attack1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Attack1.Tick
        ' Field ctr1 reads 0 while the punch is active; endAttack_Tick sets it to 1.
        ctr1 = 0
        ' lblctr alternates 1 and 2 to flip between the two punch pictures; 2 becomes 3 and wraps
        ' to 1.
        lblctr.Text = Val(lblctr.Text) + 1
        If lblctr.Text > 2 Then lblctr.Text = 1

        '----------------attack1-----------------
        '*** set the position of the punch ***
        If Val(lbla.Text) = 4 Then ax.Text = Val(ax.Text) - 5
        ' The punch moves 5 pixels per tick in the direction saved in lbla: codes 4 and 6 move it
        ' along ax, and 8 and 5 move it along ay.
        If Val(lbla.Text) = 6 Then ax.Text = Val(ax.Text) + 5
        If Val(lbla.Text) = 8 Then ay.Text = Val(ay.Text) - 5
        If Val(lbla.Text) = 5 Then ay.Text = Val(ay.Text) + 5
        ' A hit on the Ex/Ey enemy needs both coordinates strictly within 5 of the punch, so an ax
        ' of 100 hits Ex from 96 to 104. Every tick inside that window adds one to a1hit, which
        ' eDraw1_Tick uses to choose sprites.
        If Ex > Val(ax.Text) - 5 And Ex < Val(ax.Text) + 5 _
                        And Ey > Val(ay.Text) - 5 And Ey < Val(ay.Text) + 5 Then
            a1hit = a1hit + 1
        End If

        If Val(lblctr.Text) = 1 Then
            pica1.Location = New Point(Val(ax.Text), Val(ay.Text))
            pica1.Visible = True
            pica2.Visible = False
        End If
        If Val(lblctr.Text) = 2 Then
            pica2.Location = New Point(Val(ax.Text), Val(ay.Text))
            pica2.Visible = True
            pica1.Visible = False

        End If
        endAttack1.Enabled = True
    End Sub

    Private Sub endAttack_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles endAttack1.Tick

        ' Ends the attack: it stops Attack1, hides both punch pictures and parks ax/ay at -10,
        ' above and left of the field. endAttack1 then turns itself off, so it fires once per
        ' attack.
        Attack1.Enabled = False
        ctr1 = 1
        pica2.Visible = False
        pica1.Visible = False
        ax.Text = -10
        ay.Text = -10
        endAttack1.Enabled = False
    End Sub

    Private Sub Damage_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Damagetime.Tick
        ' Closes the window opened in Spyder_Tick so contact can cost health again; the timer
        ' turns itself off and fires once per hit.
        damage = False
        Damagetime.Enabled = False
    End Sub
#End Region

#Region "enemy movment"
    Private Sub AI_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI.Tick

        '--- move enemy1 and enemy2---
        zf = zf + 1
        ' zf alternates 1 and 2, flipping xpic1 and xpic2 every AI tick.
        If zf > 2 Then zf = 1
        If zf = 1 Then
            xpic1.Visible = True
            xpic2.Visible = False
        End If
        If zf = 2 Then
            xpic1.Visible = False
            xpic2.Visible = True
        End If

        ' Rnd is in [0, 1), so Ep is 1 to 4; a Rnd of 0.6 gives Int(3.4) = 3, a move right. Both
        ' enemies take the same 5-pixel step, each clamped to 0..950 across and 0..625 down.
        Ep = Int((4 * Rnd()) + 1)
        If Ep = 1 Then
            Ex = Ex - 5
            If Ex < 0 Then Ex = 0

            E2x = E2x - 5
            If E2x < 0 Then E2x = 0
        End If
        If Ep = 2 Then
            Ey = Ey + 5
            If Ey > 625 Then Ey = 625

            E2y = E2y + 5
            If E2y > 625 Then E2y = 625
        End If
        If Ep = 3 Then
            Ex = Ex + 5
            If Ex > 950 Then Ex = 950

            E2x = E2x + 5
            If E2x > 950 Then E2x = 950
        End If

        If Ep = 4 Then
            Ey = Ey - 5
            If Ey < 0 Then Ey = 0

            E2y = E2y - 5
            If E2y < 0 Then E2y = 0
        End If
        ' eDraw1 redraws once and then disables itself, so each AI step gets exactly one redraw.
        eDraw1.Enabled = True
    End Sub

    Private Sub eDraw1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDraw1.Tick

        ' xpnl follows E2x/E2y directly, while the Ex/Ey enemy is drawn through one of four
        ' pictures.
        xpnl.Location = New Point(E2x, E2y)

        ' epic1 alternates frames 1 and 2, and a1hit picks the set: pice1/pice2 before any hit,
        ' pice3/pice4 after one hit, each placed at Ex, Ey.
        epic1 = epic1 + 1
        If epic1 > 2 Then epic1 = 1
        If epic1 = 1 Then
            If a1hit = 0 Then
                pice1.Location = New Point(Ex, Ey)
                pice1.Visible = True
                pice2.Visible = False
                pice3.Visible = False
                pice4.Visible = False
            End If
            If a1hit = 1 Then
                pice3.Location = New Point(Ex, Ey)
                pice1.Visible = False
                pice2.Visible = False
                pice3.Visible = True
                pice4.Visible = False
            End If
        End If
        If epic1 = 2 Then
            If a1hit = 0 Then
                pice2.Location = New Point(Ex, Ey)
                pice1.Visible = False
                pice2.Visible = True
                pice3.Visible = False
                pice4.Visible = False
            End If
            If a1hit = 1 Then
                pice4.Location = New Point(Ex, Ey)
                pice1.Visible = False
                pice2.Visible = False
                pice3.Visible = False
                pice4.Visible = True
            End If
        End If

        ' At two hits Y is hidden. For an a1hit of 2 or more none of the four pictures are moved
        ' or switched, so the last frame stays on screen.
        If a1hit = 2 Then
            Y.Visible = False
        End If
        eDraw1.Enabled = False

    End Sub

    ''' <summary>
    ''' Moves both zombies once a tick. A destroyed zombie's panel is disabled, and it is left alone
    ''' from then on, so it is counted in intEnemeysDestroyed only once.
    ''' </summary>
    Private Sub espyders_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles espyders.Tick
        If ze1pnl.Enabled Then enemy1()
        If ze2pnl.Enabled Then enemy2()
    End Sub

#End Region

#Region "enemy 1"
    Private Sub define_enemy1()

    End Sub

    ''' <summary>
    ''' Only ever sets zeflag1 to True, for a position inside any listed rectangle or on or past the
    ''' edges 0, 980 and 680. enemy1 clears the flag after its move, so True here blocks only the
    ''' current step.
    ''' </summary>
    Private Sub enemy1Border()

        '****** black panel ****** 
        If zex1 > 951 And zex1 < 1000 And zey1 > 270 And zey1 < 301 Then
            zeflag1 = True
        End If
        '****** helth panel ****** 
        If zex1 > 330 And zex1 < 920 And zey1 > 270 And zey1 < 301 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 706 And zex1 < 741 And zey1 > 191 And zey1 < 302 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 761 And zex1 < 1001 And zey1 > 81 And zey1 < 121 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 451 And zex1 < 742 And zey1 > 81 And zey1 < 121 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 586 And zex1 < 616 And zey1 > 81 And zey1 < 301 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 706 And zex1 < 741 And zey1 > 81 And zey1 < 189 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 330 And zex1 < 451 And zey1 > 81 And zey1 < 120 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 330 And zex1 < 361 And zey1 > 0 And zey1 < 170 Then
            zeflag1 = True
        End If
        '****** black panel ****** 
        If zex1 > 330 And zex1 < 361 And zey1 > 170 And zey1 < 291 Then
            zeflag1 = True
        End If
        ' Bounds here are inclusive, unlike the strict ones above, so x from 330 to 699 with y
        ' from 280 to 699 is blocked, edges included.
        If zex1 >= 330 And zex1 <= 699 And zey1 >= 280 And zey1 <= 699 Then
            zeflag1 = True
        End If

        ' The edge test also pins a parked zombie: at 1001 any step lands at 980 or beyond and is
        ' undone; for example 1001 + 5 = 1006 is flagged and returns to 1001.
        If zex1 >= 980 Or zex1 <= 0 Or zey1 >= 680 Or zey1 <= 0 Then
            zeflag1 = True
        End If
    End Sub
    Private Sub enemy1()

        ' The first hit test, before moving, uses a 15-pixel box from the zombie's corner; one hit
        ' of 10 removes the full starting health of 10.
        If Val(ax.Text) > zex1 And Val(ax.Text) < zex1 + 15 And Val(ay.Text) >= zey1 And Val(ay.Text) <= zey1 + 15 Then
            zehealth1 = zehealth1 - 10
        End If
        ' A kill here hides the panel, disables it and parks it at 1001, 1001. The kill count is
        ' added by the second check at the end, which sees the same health.
        If zehealth1 <= 0 Then
            ze1pnl.Enabled = False
            ze1pnl.Visible = False
            zex1 = 1001
            zey1 = 1001
        End If
        '--- move enemy 1----
        ze1p1 = Int((4 * Rnd()) + 1)
        ' One random direction per tick (1 right, 2 left, 3 down, 4 up), 5 pixels each; a step
        ' that enemy1Border flags is undone, so the zombie may stand still.
        If ze1p1 = 1 Then
            zex1 = zex1 + 5
            enemy1Border()
            If zeflag1 = True Then
                zex1 = zex1 - 5
            End If
        End If
        If ze1p1 = 2 Then
            zex1 = zex1 - 5
            enemy1Border()
            If zeflag1 = True Then
                zex1 = zex1 + 5
            End If
        End If

        If ze1p1 = 3 Then
            zey1 = zey1 + 5
            enemy1Border()
            If zeflag1 = True Then
                zey1 = zey1 - 5
            End If
        End If
        If ze1p1 = 4 Then
            zey1 = zey1 - 5
            enemy1Border()
            If zeflag1 = True Then
                zey1 = zey1 + 5
            End If
        End If
        ' These locals hide the field ctr1 used by the attack timers. On a level other than 1 or 2
        ' both stay 0, so on level 3 a ze1p2 of 0 becomes 1, then 1 > 0 resets it to 0.
        Dim ctr1 As Integer
        Dim ctr2 As Integer
        If Val(txtlvl1t3.Text) = 1 Then
            ctr1 = 2
            ctr2 = 1
        ElseIf Val(txtlvl1t3.Text) = 2 Then
            ctr1 = 4
            ctr2 = 3
        End If
        ' Level 1 cycles 1, 2, 1 and level 2 cycles 3, 4, 3. Moving from level 1 with ze1p2 at 2
        ' gives 3, which is already in the level-2 range.
        ze1p2 = ze1p2 + 1
        If ze1p2 > ctr1 Then ze1p2 = ctr2
        Label1.Text = ze1p2

        ' Level 3 shows only ze1pic5, whatever ze1p2 holds.
        If Val(txtlvl1t3.Text) = 3 Then
            ze1pic5.Visible = True
            ze1pic1.Visible = False
            ze1pic2.Visible = False
            ze1pic3.Visible = False
            ze1pic4.Visible = False
        Else

            If ze1p2 = 1 Then
                ze1pic1.Visible = True
                ze1pic2.Visible = False
                ze1pic3.Visible = False
                ze1pic4.Visible = False
            End If
            If ze1p2 = 2 Then
                ze1pic2.Visible = True
                ze1pic1.Visible = False
                ze1pic3.Visible = False
                ze1pic4.Visible = False
            End If
            If ze1p2 = 3 Then
                ze1pic3.Visible = True
                ze1pic1.Visible = False
                ze1pic2.Visible = False
                ze1pic4.Visible = False
            End If
            If ze1p2 = 4 Then
                ze1pic4.Visible = True
                ze1pic1.Visible = False
                ze1pic2.Visible = False
                ze1pic3.Visible = False
            End If
        End If
        ' Cleared after the move so the next call's border check starts from False.
        zeflag1 = False
        ze1pnl.Location = New Point(zex1, zey1)

        ' The second hit test, after the move, uses a wider box of 20 each way around the new
        ' corner, so a punch can land before or after the step in the same tick.
        If Val(ax.Text) > zex1 - 20 And Val(ax.Text) < zex1 + 20 And Val(ay.Text) >= zey1 - 20 And Val(ay.Text) <= zey1 + 20 Then
            zehealth1 = zehealth1 - 10
        End If
        If zehealth1 <= 0 Then
            ze1pnl.Enabled = False
            ze1pnl.Visible = False
            zex1 = 1001
            zey1 = 1001
            ' intEnemeysDestroyed is kept as text: its parsed number plus 1 is written back.
            intEnemeysDestroyed.Text = Val(intEnemeysDestroyed.Text) + 1
        End If
    End Sub

    Private Sub ze1pnl_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ze1pnl.LocationChanged
        ' Children are positioned relative to the panel, so resetting them to 0, 0 on each move
        ' keeps every frame on the panel's corner.
        ze1pic1.Location = New Point(0, 0)
        ze1pic2.Location = New Point(0, 0)
        ze1pic3.Location = New Point(0, 0)
        ze1pic4.Location = New Point(0, 0)

    End Sub
#End Region

#Region "enemy 2"
    Private Sub define_enemy2()


    End Sub

    ''' <summary>
    ''' Repeats enemy1Border's rectangles and edges for ze2x1/ze2y1, setting zeflag2, which enemy2
    ''' clears after its move.
    ''' </summary>
    Private Sub enemy2Border()

        '****** black panel ****** 
        If ze2x1 > 951 And ze2x1 < 1000 And ze2y1 > 270 And ze2y1 < 301 Then
            zeflag2 = True
        End If
        '****** helth panel ****** 
        If ze2x1 > 330 And ze2x1 < 920 And ze2y1 > 270 And ze2y1 < 301 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 706 And ze2x1 < 741 And ze2y1 > 191 And ze2y1 < 302 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 761 And ze2x1 < 1001 And ze2y1 > 81 And ze2y1 < 121 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 451 And ze2x1 < 742 And ze2y1 > 81 And ze2y1 < 121 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 586 And ze2x1 < 616 And ze2y1 > 81 And ze2y1 < 301 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 706 And ze2x1 < 741 And ze2y1 > 81 And ze2y1 < 189 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 330 And ze2x1 < 451 And ze2y1 > 81 And ze2y1 < 120 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 330 And ze2x1 < 361 And ze2y1 > 0 And ze2y1 < 170 Then
            zeflag2 = True
        End If
        '****** black panel ****** 
        If ze2x1 > 330 And ze2x1 < 361 And ze2y1 > 170 And ze2y1 < 291 Then
            zeflag2 = True
        End If
        If ze2x1 >= 330 And ze2x1 <= 699 And ze2y1 >= 280 And ze2y1 <= 699 Then
            zeflag2 = True
        End If

        If ze2x1 >= 980 Or ze2x1 <= 0 Or ze2y1 >= 680 Or ze2y1 <= 0 Then
            zeflag2 = True
        End If
    End Sub

    ''' <summary>
    ''' Zombie 2 does what enemy1 does for zombie 1, on its own fields. It has no fifth frame, so
    ''' level 3 leaves its frame as it is.
    ''' </summary>
    Private Sub enemy2()

        ' Same two-stage hit test as zombie 1: a 15-pixel corner box before the move, and 20 each
        ' way after it.
        If Val(ax.Text) > ze2x1 And Val(ax.Text) < ze2x1 + 15 And Val(ay.Text) >= ze2y1 And Val(ay.Text) <= ze2y1 + 15 Then
            zehealth2 = zehealth2 - 10
        End If
        If zehealth2 <= 0 Then
            ze2pnl.Enabled = False
            ze2pnl.Visible = False
            ze2x1 = 1001
            ze2y1 = 1001
        End If
        '--- move enemy 2----
        ze2p1 = Int((4 * Rnd()) + 1)
        If ze2p1 = 1 Then
            ze2x1 = ze2x1 + 5
            enemy2Border()
            If zeflag2 = True Then
                ze2x1 = ze2x1 - 5
            End If
        End If
        If ze2p1 = 2 Then
            ze2x1 = ze2x1 - 5
            enemy2Border()
            If zeflag2 = True Then
                ze2x1 = ze2x1 + 5
            End If
        End If

        If ze2p1 = 3 Then
            ze2y1 = ze2y1 + 5
            enemy2Border()
            If zeflag2 = True Then
                ze2y1 = ze2y1 - 5
            End If
        End If
        If ze2p1 = 4 Then
            ze2y1 = ze2y1 - 5
            enemy2Border()
            If zeflag2 = True Then
                ze2y1 = ze2y1 + 5
            End If
        End If
        ' Level 1 cycles frames 1 and 2, and level 2 frames 3 and 4, as for zombie 1.
        If Val(txtlvl1t3.Text) = 1 Then
            ze2p2 = ze2p2 + 1
            If ze2p2 > 2 Then ze2p2 = 1
        ElseIf Val(txtlvl1t3.Text) = 2 Then
            ze2p2 = ze2p2 + 1
            If ze2p2 > 4 Then ze2p2 = 3
        End If

        If ze2p2 = 1 Then
            ze2pic1.Visible = True
            ze2pic2.Visible = False
            ze2pic3.Visible = False
            ze2pic4.Visible = False
        End If
        If ze2p2 = 2 Then
            ze2pic2.Visible = True
            ze2pic1.Visible = False
            ze2pic3.Visible = False
            ze2pic4.Visible = False
        End If
        If ze2p2 = 3 Then
            ze2pic3.Visible = True
            ze2pic1.Visible = False
            ze2pic2.Visible = False
            ze2pic4.Visible = False
        End If
        If ze2p2 = 4 Then
            ze2pic4.Visible = True
            ze2pic1.Visible = False
            ze2pic2.Visible = False
            ze2pic3.Visible = False
        End If
        zeflag2 = False
        ze2pnl.Location = New Point(ze2x1, ze2y1)

        If Val(ax.Text) > ze2x1 - 20 And Val(ax.Text) < ze2x1 + 20 And Val(ay.Text) >= ze2y1 - 20 And Val(ay.Text) <= ze2y1 + 20 Then
            zehealth2 = zehealth2 - 10
        End If
        If zehealth2 <= 0 Then
            ze2pnl.Enabled = False
            ze2pnl.Visible = False
            ze2x1 = 1001
            ze2y1 = 1001
            ' As for zombie 1, the kill is counted only in this second check after the move.
            intEnemeysDestroyed.Text = Val(intEnemeysDestroyed.Text) + 1
        End If
    End Sub

    Private Sub ze2pnl_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ze2pnl.LocationChanged
        ' Same relative reset as for zombie 1, applied to the four frames inside ze2pnl.
        ze2pic1.Location = New Point(0, 0)
        ze2pic2.Location = New Point(0, 0)
        ze2pic3.Location = New Point(0, 0)
        ze2pic4.Location = New Point(0, 0)
    End Sub

#End Region
End Class
