' Animates a set of overlapping pictures and drives the form's map transitions. Draw_Tick advances
' a frame counter held in lbl3 and shows one of twelve pictures, chosen by the direction code in
' lblpic. The panel's Paint handler pins all twelve pictures to the same corner, so whichever one
' is visible appears in one spot. border reads the coordinates in X and Y, raises flag inside
' fixed rectangles, and when the point lies in a transition strip it records a new map_location
' and calls Map_Zone. Map_Zone swaps Area panel visibility and, on first entry into a location
' (ctr1st), resets ze1pnl and ze2pnl with their health and start positions.
Partial Public Class Spyder_game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick advances one step of a four-step cycle kept as text in lbl3. Steps 1 and 3 both
    ''' use the pic1 set, step 2 uses pic2 and step 4 uses pic3, so the sets appear in the order 1,
    ''' 2, 1, 3. Val of an empty label is 0, so the first tick yields 1.
    ''' </summary>
    Private Sub Draw_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Draw.Tick
        lbl3.Text = Val(lbl3.Text()) + 1
        ' After step 4 the increment gives 5, which is reset to 1, so from here on lbl3 holds only
        ' 1 to 4.
        If lbl3.Text > 4 Then lbl3.Text = 1

        If lbl3.Text = 1 Then
            ' lblpic holds a direction code: 4 left, 6 right, 8 up, 5 down. Within the active set,
            ' one of the four pictures is shown and its three siblings are hidden. Any other code
            ' leaves that set's pictures as they were.
            If Val(lblpic.Text) = 4 Then 'left
                pic1L.Visible = True
                pic1.Visible = False
                pic1U.Visible = False
                pic1R.Visible = False
            End If

            If Val(lblpic.Text) = 6 Then 'right
                pic1R.Visible = True
                pic1.Visible = False
                pic1L.Visible = False
                pic1U.Visible = False
            End If

            If Val(lblpic.Text) = 8 Then 'up
                pic1U.Visible = True
                pic1.Visible = False
                pic1L.Visible = False
                pic1R.Visible = False
            End If

            If Val(lblpic.Text) = 5 Then 'down
                pic1.Visible = True
                pic1L.Visible = False
                pic1U.Visible = False
                pic1R.Visible = False
            End If


            ' The two inactive sets are hidden whatever the direction code is, so only the current
            ' step's set can remain visible.
            pic2.Visible = False
            pic2L.Visible = False
            pic2U.Visible = False
            pic2R.Visible = False

            pic3.Visible = False
            pic3L.Visible = False
            pic3U.Visible = False
            pic3R.Visible = False
        End If

        ' Step 2 mirrors step 1 for the pic2 set and hides pic1 and pic3.
        If lbl3.Text = 2 Then
            If Val(lblpic.Text) = 4 Then 'left
                pic2L.Visible = True
                pic2.Visible = False
                pic2U.Visible = False
                pic2R.Visible = False
            End If

            If Val(lblpic.Text) = 6 Then 'right
                pic2R.Visible = True
                pic2.Visible = False
                pic2L.Visible = False
                pic2U.Visible = False
            End If

            If Val(lblpic.Text) = 8 Then 'up
                pic2U.Visible = True
                pic2.Visible = False
                pic2L.Visible = False
                pic2R.Visible = False
            End If

            If Val(lblpic.Text) = 5 Then 'down
                pic2.Visible = True
                pic2L.Visible = False
                pic2U.Visible = False
                pic2R.Visible = False
            End If

            pic1.Visible = False
            pic1L.Visible = False
            pic1U.Visible = False
            pic1R.Visible = False

            pic3.Visible = False
            pic3L.Visible = False
            pic3U.Visible = False
            pic3R.Visible = False
        End If

        ' Step 3 repeats step 1 exactly, returning to the pic1 set between the pic2 and pic3
        ' steps.
        If lbl3.Text = 3 Then
            If Val(lblpic.Text) = 4 Then
                pic1L.Visible = True
                pic1.Visible = False
                pic1U.Visible = False
                pic1R.Visible = False
            End If

            If Val(lblpic.Text) = 6 Then
                pic1R.Visible = True
                pic1.Visible = False
                pic1L.Visible = False
                pic1U.Visible = False
            End If

            If Val(lblpic.Text) = 8 Then
                pic1U.Visible = True
                pic1.Visible = False
                pic1L.Visible = False
                pic1R.Visible = False
            End If

            If Val(lblpic.Text) = 5 Then
                pic1.Visible = True
                pic1L.Visible = False
                pic1U.Visible = False
                pic1R.Visible = False
            End If


            pic2.Visible = False
            pic2L.Visible = False
            pic2U.Visible = False
            pic2R.Visible = False

            pic3.Visible = False
            pic3L.Visible = False
            pic3U.Visible = False
            pic3R.Visible = False
        End If

        ' Step 4 shows the pic3 set and hides the other two.
        If lbl3.Text = 4 Then
            If Val(lblpic.Text) = 4 Then
                pic3L.Visible = True
                pic3.Visible = False
                pic3U.Visible = False
                pic3R.Visible = False
            End If

            If Val(lblpic.Text) = 6 Then
                pic3R.Visible = True
                pic3.Visible = False
                pic3L.Visible = False
                pic3U.Visible = False
            End If

            If Val(lblpic.Text) = 8 Then
                pic3U.Visible = True
                pic3.Visible = False
                pic3L.Visible = False
                pic3R.Visible = False
            End If

            If Val(lblpic.Text) = 5 Then
                pic3.Visible = True
                pic3L.Visible = False
                pic3U.Visible = False
                pic3R.Visible = False
            End If

            pic2.Visible = False
            pic2L.Visible = False
            pic2U.Visible = False
            pic2R.Visible = False

            pic1.Visible = False
            pic1L.Visible = False
            pic1U.Visible = False
            pic1R.Visible = False

        End If

        ' The timer switches itself off after one frame, so the cycle advances by exactly one step
        ' each time Draw is enabled again.
        Draw.Enabled = False
    End Sub

    ''' <summary>
    ''' On every repaint of pnlSpyder, all twelve pictures are moved back to their container's
    ''' top-left corner. The frames therefore overlap, and toggling Visible in Draw_Tick swaps the
    ''' image in place.
    ''' </summary>
    Private Sub pnlSpyder_Paint(ByVal sender As System.Object, ByVal e As PaintEventArgs) Handles pnlSpyder.Paint
        pic1.Location = New System.Drawing.Point(0, 0)
        pic1L.Location = New System.Drawing.Point(0, 0)
        pic1U.Location = New System.Drawing.Point(0, 0)
        pic1R.Location = New System.Drawing.Point(0, 0)

        pic2.Location = New System.Drawing.Point(0, 0)
        pic2L.Location = New System.Drawing.Point(0, 0)
        pic2U.Location = New System.Drawing.Point(0, 0)
        pic2R.Location = New System.Drawing.Point(0, 0)

        pic3.Location = New System.Drawing.Point(0, 0)
        pic3L.Location = New System.Drawing.Point(0, 0)
        pic3U.Location = New System.Drawing.Point(0, 0)
        pic3R.Location = New System.Drawing.Point(0, 0)
    End Sub

    ''' <summary>
    ''' Tests the point parsed from X.Text and Y.Text against fixed rectangles. It only ever sets
    ''' flag to True and never clears it. Every test runs, so when a point matches several
    ''' transitions, the last one decides map_location. Because Map_Zone can rewrite X and Y, any
    ''' test after a location 6 transition sees the new coordinates.
    ''' </summary>
    Private Sub border()



        ' These rectangles use strict bounds, so a point on an edge, such as X = 951 here, lies
        ' outside. Val of non-numeric text is 0, which falls inside none of the tests.
        If Val(X.Text) > 951 And Val(X.Text) < 1000 And Val(Y.Text) > 270 And Val(Y.Text) < 301 Then
            flag = True
        End If

        If Val(X.Text) > 330 And Val(X.Text) < 920 And Val(Y.Text) > 270 And Val(Y.Text) < 301 Then
            flag = True
        End If

        If Val(X.Text) > 706 And Val(X.Text) < 741 And Val(Y.Text) > 191 And Val(Y.Text) < 302 Then
            flag = True
        End If

        If Val(X.Text) > 761 And Val(X.Text) < 1001 And Val(Y.Text) > 81 And Val(Y.Text) < 121 Then
            flag = True
        End If

        If Val(X.Text) > 451 And Val(X.Text) < 742 And Val(Y.Text) > 81 And Val(Y.Text) < 121 Then
            flag = True
        End If

        If Val(X.Text) > 586 And Val(X.Text) < 616 And Val(Y.Text) > 81 And Val(Y.Text) < 301 Then
            flag = True
        End If

        If Val(X.Text) > 706 And Val(X.Text) < 741 And Val(Y.Text) > 81 And Val(Y.Text) < 189 Then
            flag = True
        End If

        If Val(X.Text) > 330 And Val(X.Text) < 451 And Val(Y.Text) > 81 And Val(Y.Text) < 120 Then
            flag = True
        End If

        ' These two strips share the column 331 to 360. For whole numbers they cover Y 1 to 169
        ' and 171 to 290, so Y = 170 is caught by neither strict comparison.
        If Val(X.Text) > 330 And Val(X.Text) < 361 And Val(Y.Text) > 0 And Val(Y.Text) < 170 Then
            flag = True
        End If

        If Val(X.Text) > 330 And Val(X.Text) < 361 And Val(Y.Text) > 170 And Val(Y.Text) < 291 Then
            flag = True
        End If

        If Val(X.Text) > 606 And Val(X.Text) < 615 And Val(Y.Text) > 101 And Val(Y.Text) < 300 Then
            flag = True
        End If

        ' Transition strips use inclusive bounds. ctr1st stays True only when map_location
        ' actually changes. For example, arriving at X 930, Y 298 with map_location 2 gives ctr1st
        ' True, and Map_Zone resets the ze panels. On the next call at the same point map_location
        ' is already 1, so ctr1st is False and only the Area panels are reapplied.
        If Val(X.Text) >= 921 And Val(X.Text) <= 970 And Val(Y.Text) >= 296 And Val(Y.Text) <= 300 Then
            ctr1st = True
            If map_location = 1 Then
                ctr1st = False
            End If
            map_location = 1
            Map_Zone()


        End If

        ' This strip sits directly above the previous one (Y 290 to 295 against 296 to 300), so
        ' crossing their shared edge flips map_location between 1 and 2.
        If Val(X.Text) >= 921 And Val(X.Text) <= 970 And Val(Y.Text) >= 290 And Val(Y.Text) <= 295 Then
            ctr1st = True
            If map_location = 2 Then
                ctr1st = False
            End If
            map_location = 2
            Map_Zone()


        End If

        ' Location 2 can also be entered here. The adjacent strip at X 716 to 730 leads to
        ' location 3, so the edge between X 730 and 731 switches between locations 2 and 3.
        If Val(X.Text) >= 731 And Val(X.Text) <= 740 And Val(Y.Text) >= 189 And Val(Y.Text) <= 210 Then
            ctr1st = True
            If map_location = 2 Then
                ctr1st = False
            End If
            map_location = 2

            Map_Zone()


        End If

        If Val(X.Text) >= 716 And Val(X.Text) <= 730 And Val(Y.Text) >= 189 And Val(Y.Text) <= 210 Then
            ctr1st = True
            If map_location = 3 Then
                ctr1st = False
            End If
            map_location = 3
            Map_Zone()


        End If


        ' This strip and the one at X 451 to 470 are two entries into location 4. The strip just
        ' below the latter, at Y 111 to 120, leads to location 5.
        If Val(X.Text) >= 741 And Val(X.Text) <= 780 And Val(Y.Text) >= 101 And Val(Y.Text) <= 110 Then
            ctr1st = True
            If map_location = 4 Then
                ctr1st = False
            End If
            map_location = 4
            Map_Zone()


        End If

        If Val(X.Text) >= 451 And Val(X.Text) <= 470 And Val(Y.Text) >= 101 And Val(Y.Text) <= 110 Then
            ctr1st = True
            If map_location = 4 Then
                ctr1st = False
            End If
            map_location = 4
            Map_Zone()


        End If

        If Val(X.Text) >= 451 And Val(X.Text) <= 470 And Val(Y.Text) >= 111 And Val(Y.Text) <= 120 Then
            ctr1st = True
            If map_location = 5 Then
                ctr1st = False
            End If
            map_location = 5
            Map_Zone()


        End If

        ' Map_Zone moves X to 325 for this location, outside the X 350 to 355 strip, so the next
        ' call does not re-enter it.
        If Val(X.Text) >= 350 And Val(X.Text) <= 355 And Val(Y.Text) >= 170 And Val(Y.Text) <= 190 Then
            ctr1st = True
            If map_location = 6 Then
                ctr1st = False
            End If
            map_location = 6
            Map_Zone()


        End If


        ' Map_Zone places the point at Y 501, just past this strip's limit of 500, so location 7
        ' is not re-triggered on the following call. ctr1st is set here, but Map_Zone's branch for
        ' 7 does not consult it.
        If Val(X.Text) >= 75 And Val(X.Text) <= 100 And Val(Y.Text) >= 490 And Val(Y.Text) <= 500 Then
            ctr1st = True
            If map_location = 7 Then
                ctr1st = False
            End If
            map_location = 7
            Map_Zone()
        End If


    End Sub

    ''' <summary>
    ''' Applies the state for the current map_location. Area panel visibility is set on every call,
    ''' while the ze1pnl and ze2pnl reset (enabled, visible, health 10, start coordinates) happens
    ''' only when ctr1st is True. A map_location outside 1 to 7 changes nothing.
    ''' </summary>
    Private Sub Map_Zone()
        If map_location = 1 Then
            Area1.Visible = False
            Area2.Visible = True

            If ctr1st = True Then


                ' Every first-entry reset for locations 1 to 6 gives both panels health 10; only
                ' the start coordinates differ by location.
                ze2pnl.Enabled = True
                ze2pnl.Visible = True
                zehealth2 = 10
                ze2x1 = 910
                ze2y1 = 400

                ze1pnl.Enabled = True
                ze1pnl.Visible = True
                zehealth1 = 10
                zex1 = 750
                zey1 = 530

            End If
        End If

        ' Location 2 also shows Area3a, which only the location 3 branch hides again.
        If map_location = 2 Then
            Area1.Visible = True
            Area2.Visible = False
            Area3a.Visible = True

            If ctr1st = True Then

                ze2pnl.Enabled = True
                ze2pnl.Visible = True
                zehealth2 = 10
                ze2x1 = 780
                ze2y1 = 250

                ze1pnl.Enabled = True
                ze1pnl.Visible = True
                zehealth1 = 10
                zex1 = 910
                zey1 = 175

            End If
        End If

        If map_location = 3 Then
            Area2.Visible = True
            Area3a.Visible = False

            If ctr1st = True Then


                ze2pnl.Enabled = True
                ze2pnl.Visible = True
                zehealth2 = 10
                ze2x1 = 660
                ze2y1 = 180

                ze1pnl.Enabled = True
                ze1pnl.Visible = True
                zehealth1 = 10
                zex1 = 670
                zey1 = 250

            End If
        End If

        ' Location 4 hides Area4 and shows Area5, and location 5 does the reverse, so crossing
        ' between the strips at X 451 to 470 swaps the two.
        If map_location = 4 Then

            Area5.Visible = True
            Area4.Visible = False
            Area2.Visible = True

            If ctr1st = True Then

                ze2pnl.Enabled = True
                ze2pnl.Visible = True
                zehealth2 = 10
                ze2x1 = 730
                ze2y1 = 50

                ze1pnl.Enabled = True
                ze1pnl.Visible = True
                zehealth1 = 10
                zex1 = 515
                zey1 = 50

            End If
        End If

        If map_location = 5 Then

            Area5.Visible = False
            Area4.Visible = True

            If ctr1st = True Then

                ze2pnl.Enabled = True
                ze2pnl.Visible = True
                zehealth2 = 10
                ze2x1 = 410
                ze2y1 = 150

                ze1pnl.Enabled = True
                ze1pnl.Visible = True
                zehealth1 = 10
                zex1 = 480
                zey1 = 200

            End If
        End If

        ' Besides setting the panels, this branch rewrites X and Y to 325 and 170, moving the
        ' point out of the triggering strip. When the ze panels are reset here, both start at 0,
        ' 0.
        If map_location = 6 Then
            Area5.Visible = True
            Area6a.Visible = False
            Area6b.Visible = False
            X.Text = 325
            Y.Text = 170

            If ctr1st = True Then

                ze2pnl.Enabled = True
                ze2pnl.Visible = True
                zehealth2 = 10
                ze2x1 = 0
                ze2y1 = 0

                ze1pnl.Enabled = True
                ze1pnl.Visible = True
                zehealth1 = 10
                zex1 = 0
                zey1 = 0
            End If

        End If

        ' Unlike the other branches, this one runs in full on every call, not just on first entry.
        ' ze2pnl is disabled, hidden, given health -10 and parked at -100, -100, and espyders is
        ' enabled. ze1pnl gets health 100 at 75, 600 instead of the usual 10.
        If map_location = 7 Then
            Area7.Visible = False
            Area6a.Visible = True
            Area6b.Visible = True
            lblGate.Visible = True
            X.Text = 75
            Y.Text = 501

            ze2pnl.Enabled = False
            ze2pnl.Visible = False
            zehealth2 = -10
            ze2x1 = -100
            ze2y1 = -100

            espyders.Enabled = True

            ze1pnl.Enabled = True
            ze1pnl.Visible = True
            zehealth1 = 100
            zex1 = 75
            zey1 = 600

        End If
    End Sub


End Class
