' Runs a ball-hitting target game on a single form: go_Click throws a ball with a random drop
' speed x and shrink rate y, Timer1 grows and drops it, and a click on the ball inside a band
' below panel mato8 swings the bat, deriving the sideways drift a and the stop height b from where
' on the ball the click lands. Timers then run in a fixed order, Timer2 to Timer3 (flight) to
' Timer4 (hits on the nine mato panels) to Timer5 (reset), each disabling itself and enabling the
' next; a miss goes from Timer1 straight to Timer5. Hit panels set their m label to 1, mt holds
' their sum and Label4 counts the throws left. Sounds play through MCI command strings under fixed
' aliases, which ge and ge2 close later so the same alias can be opened again.
Option Explicit On
Imports System.Math
Public Class strike
    ''' <summary>
    ''' The winmm MCI string interface; every call here passes an empty return buffer and ignores
    ''' the returned status code, so a failed open or play is silent.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer

    ''' <summary>
    ''' In VB.NET all five names are Double. x is the per-tick drop, y the per-tick shrink on the
    ''' way back, z the base added to the random speed, a the per-tick horizontal drift after a hit,
    ''' and b the Top value where the struck ball stops.
    ''' </summary>
    Dim a, b, x, y, z As Double

    ''' <summary>
    ''' Approach step of a throw: runs while the ball is falling toward the batter, until it either
    ''' gets clicked (bo_MouseDown turns Timer1 off) or passes two thirds of the form height, which
    ''' counts as a miss.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim objMciCmd As String

        If bo.Top < (Me.Height * 2 / 3) Then
            ' Width and height grow by 4 while Left moves back by 2, so the ball swells around a
            ' fixed centre; with x = 12 each tick moves it 12 pixels down as well.
            bo.Width = bo.Width + 4
            bo.Height = bo.Height + 4
            bo.Left = bo.Left - 2
            bo.Top = bo.Top + x
        Else
            ' Miss: the ball goes back to a 10x10 square centred on mato8, hidden, ready for the
            ' next throw; Timer5 repeats the same reset.
            bo.Width = 10
            bo.Height = 10
            bo.Top = mato8.Top + (mato8.Height / 2) - bo.Height / 2
            bo.Left = mato8.Left + (mato8.Width / 2) - bo.Width / 2
            bo.Visible = False
            bat2.Visible = True
            objMciCmd = Application.StartupPath & "\" & "sfx1.mp3"
            ' My02 stays open until ge closes it; opening the same alias again while it is still
            ' open would not start a fresh sound.
            mciSendString(String.Format("open ""{0}"" alias My02", objMciCmd), "", 0, 0)
            mciSendString("play My02", "", 0, 0)
            ge.Enabled = True
            Timer1.Enabled = False
            ' Hands over to Timer5 for the reset and the go button, skipping the flight and
            ' hit-test timers.
            Timer5.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' A click counts only while Timer1 is carrying the ball through the hit band; the click
    ''' position inside the ball sets both the horizontal zone (Label1) and the vertical zone
    ''' (Label2), and these choose a and b for Timer3.
    ''' </summary>
    Private Sub bo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bo.MouseDown
        Dim objMciCmd As String

        ' Two readings of the same cursor position: relative to the form (to place the bat) and
        ' relative to the ball (to find which part of the ball was struck).
        Dim formpot As Point = Me.PointToClient(Cursor.Position)
        Dim x1 As Integer = formpot.X
        Dim y1 As Integer = formpot.Y
        Dim labelpot As Point = bo.PointToClient(Cursor.Position)
        Dim x2 As Integer = labelpot.X
        Dim y2 As Integer = labelpot.Y


        ' Hit band: with mato8.Top = 100 and Height = 40, the ball's Top must lie strictly between
        ' 160 and 200; a click outside it does nothing, and the ball keeps falling.
        If bo.Top > mato8.Top + mato8.Height * 1.5 And bo.Top < mato8.Top + mato8.Height * 2.5 Then
            objMciCmd = Application.StartupPath & "\" & "kan1a.mp3"
            mciSendString(String.Format("open ""{0}"" alias My01", objMciCmd), "", 0, 0)
            mciSendString("play My01", "", 0, 0)
            ge.Enabled = True
            bat.Visible = True
            Timer1.Enabled = False
            Timer2.Enabled = True
            ' Puts the bat so the cursor sits two fifths of the way across it and at half its
            ' height.
            bat.Left = x1 - ((bat.Width * 2) / 5)
            bat.Top = y1 - (bat.Height / 2)
            ' The ball's width is split into nine zones at 3, 5, 8, 11, 13, 16, 19, 21 and 24
            ' twenty-fourths. With width 48 the boundaries are 6, 10, 16, 22, 26, 32, 38, 42, 48,
            ' so a click at x2 = 20 falls in zone 4.
            If x2 >= 0 And x2 < bo.Width * 3 / 24 Then
                Label1.Text = 1
            ElseIf x2 >= bo.Width * 3 / 24 And x2 < bo.Width * 5 / 24 Then
                Label1.Text = 2
            ElseIf x2 >= bo.Width * 5 / 24 And x2 < bo.Width * 8 / 24 Then
                Label1.Text = 3
            ElseIf x2 >= bo.Width * 8 / 24 And x2 < bo.Width * 11 / 24 Then
                Label1.Text = 4
            ElseIf x2 >= bo.Width * 11 / 24 And x2 < bo.Width * 13 / 24 Then
                Label1.Text = 5
            ElseIf x2 >= bo.Width * 13 / 24 And x2 < bo.Width * 16 / 24 Then
                Label1.Text = 6
            ElseIf x2 >= bo.Width * 16 / 24 And x2 < bo.Width * 19 / 24 Then
                Label1.Text = 7
            ElseIf x2 >= bo.Width * 19 / 24 And x2 < bo.Width * 21 / 24 Then
                Label1.Text = 8
            ElseIf x2 >= bo.Width * 21 / 24 And x2 < bo.Width * 24 / 24 Then
                Label1.Text = 9
            End If
            ' Same nine-zone split on the height; each zone fixes b, the Top where the ball will
            ' stop. Zone 1 gives the largest b (1.5 panel heights below mato8.Top), so the ball
            ' stops lowest; zone 9 gives mato2.Top minus half its height, the highest stop.
            If y2 >= 0 And y2 < bo.Height * 3 / 24 Then
                b = mato8.Top + mato8.Height * 1.5
                Label2.Text = 1
            ElseIf y2 >= bo.Height * 3 / 24 And y2 < bo.Height * 5 / 24 Then
                b = mato8.Top + mato8.Height * 1.3
                Label2.Text = 2
            ElseIf y2 >= bo.Height * 5 / 24 And y2 < bo.Height * 8 / 24 Then
                b = mato8.Top + mato8.Height / 2
                Label2.Text = 3
            ElseIf y2 >= bo.Height * 8 / 24 And y2 < bo.Height * 11 / 24 Then
                b = mato8.Top - 2
                Label2.Text = 4
            ElseIf y2 >= bo.Height * 11 / 24 And y2 < bo.Height * 13 / 24 Then
                b = mato5.Top + mato5.Height / 2
                Label2.Text = 5
            ElseIf y2 >= bo.Height * 13 / 24 And y2 < bo.Height * 16 / 24 Then
                b = mato5.Top - 2
                Label2.Text = 6
            ElseIf y2 >= bo.Height * 16 / 24 And y2 < bo.Height * 19 / 24 Then
                b = mato2.Top + mato2.Height * 1 / 3
                Label2.Text = 7
            ElseIf y2 >= bo.Height * 19 / 24 And y2 < bo.Height * 21 / 24 Then
                b = mato2.Top - mato2.Height * 0.3
                Label2.Text = 8
            ElseIf y2 >= bo.Height * 21 / 24 And y2 < bo.Top + bo.Height * 24 / 24 Then
                b = mato2.Top - mato2.Height * 0.5
                Label2.Text = 9
            End If


            ' Zones 1, 2, 8 and 9 give a strong fixed drift (10, 9, -9, -10 pixels per tick) and
            ' zone 5 goes straight; zones 3, 4, 6 and 7 scale the drift by the vertical zone,
            ' weaker for lower zones. When no inner case matches (vertical zones 1, 2, 8 or 9), a
            ' keeps the value it had from the previous hit, or 0 on the first.
            Select Case Label1.Text
                Case 1
                    a = 10
                Case 2
                    a = 9
                Case 3
                    Select Case Label2.Text
                        Case 3
                            a = 4
                        Case 4
                            a = 3.8
                        Case 5
                            a = 3.5
                        Case 6
                            a = 3.3
                        Case 7
                            a = 2.8
                    End Select
                Case 4
                    Select Case Label2.Text
                        Case 3
                            a = 2.5
                        Case 4
                            a = 2.3
                        Case 5
                            a = 2
                        Case 6
                            a = 1.8
                        Case 7
                            a = 1.5
                    End Select
                Case 6
                    Select Case Label2.Text
                        Case 3
                            a = -2.5
                        Case 4
                            a = -2.3
                        Case 5
                            a = -2
                        Case 6
                            a = -1.8
                        Case 7
                            a = -1.5
                    End Select
                Case 5
                    a = 0
                Case 7
                    Select Case Label2.Text
                        Case 3
                            a = -4
                        Case 4
                            a = -3.8
                        Case 5
                            a = -3.5
                        Case 6
                            a = -3.3
                        Case 7
                            a = -2.8
                    End Select
                Case 8
                    a = -9
                Case 9
                    a = -10


            End Select
        End If
    End Sub

    ''' <summary>
    ''' Delays the flight by one Timer2 interval so the bat is shown before the ball starts moving
    ''' back.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer3.Enabled = True
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Flight step: each tick lifts the ball 12 pixels and shifts it by a, until its Top reaches b;
    ''' then Timer4 checks which panels it covers.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If bo.Top > b Then
            ' Shrinking stops once the width drops below 15; Left moves by half of y so the ball
            ' stays centred, e.g. y = 4 shrinks it by 4 and moves it 2 to the right.
            If bo.Width >= 15 Then
                bo.Width = bo.Width - y
                bo.Height = bo.Height - y
                bo.Left = bo.Left + (y / 2)
            End If
            bo.Top = bo.Top - 12
            bo.Left = bo.Left + a
        Else
            Timer3.Enabled = False
            Timer4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Restarts the game by closing this form and launching strike.exe from the application folder.
    ''' </summary>
    Private Sub re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles re.Click
        Me.Close()
        System.Diagnostics.Process.Start(Application.StartupPath & "\strike.exe")
    End Sub

    ''' <summary>
    ''' Starts one throw: shows the ball, hides the result text and buttons, and uses up one of the
    ''' throws counted in Label4.
    ''' </summary>
    Private Sub go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles go.Click
        bo.Visible = True
        keka.Visible = False
        go.Visible = False
        re.Visible = False
        ' Label4 holds the throws left; changing its text fires Label4_TextChanged, which starts
        ' the end-of-game timer at 0.
        Label4.Text -= 1

        ' se is shown once the first stage is cleared and nothing here hides it, so every later
        ' throw uses the faster base of 10.
        If se.Visible = True Then
            z = 10
        Else
            z = 5
        End If

        Randomize()
        ' Int(13 * Rnd()) gives 0 to 12, so x runs from 5 to 17 in the first stage and from 10 to
        ' 22 afterwards.
        x = (Int(13 * Rnd())) + z
        ' Faster throws shrink more slowly on the way back: x = 12 gives y = 4, x = 21 gives y =
        ' 1. The cases cover every value from 5 to 23, so y is always set.
        Select Case x
            Case 5 To 7
                y = 6
            Case 8 To 10
                y = 5
            Case 11 To 13
                y = 4
            Case 14 To 16
                y = 3
            Case 17 To 19
                y = 2
            Case 20 To 23
                y = 1
        End Select

        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Hit test after the flight: checks the ball against each of mato1 to mato9 in turn, so one
    ''' shot can knock down several panels.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Dim n As Integer = 1
        Dim objMciCmd, objMciCmd2 As String
        Do
            ' The ball and the panel overlap when the ball's Left lies in (panel.Left - ball
            ' width, panel.Right) and its Top in (panel.Top - ball height, panel.Bottom); panels
            ' already hidden are ignored, so none is counted twice.
            If bo.Left > Me.Controls("mato" & n).Left - bo.Width And bo.Left < Me.Controls("mato" & n).Left + Me.Controls("mato" & n).Width And bo.Top > Me.Controls("mato" & n).Top - bo.Height And bo.Top < Me.Controls("mato" & n).Top + Me.Controls("mato" & n).Height And Me.Controls("mato" & n).Visible = True Then
                Me.Controls("mato" & n).Visible = False
                ' Marks the matching m label; its value feeds the sum on the next line.
                Me.Controls("m" & n).Text = 1
                ' Val turns the blank m labels into 0, so mt is the number of panels knocked down;
                ' setting it fires mt_TextChanged.
                mt.Text = Val(m1.Text) + Val(m2.Text) + Val(m3.Text) + Val(m4.Text) + Val(m5.Text) + Val(m6.Text) + Val(m7.Text) + Val(m8.Text) + Val(m9.Text)

                objMciCmd2 = Application.StartupPath & "\" & "bom.mp3"
                mciSendString(String.Format("open ""{0}"" alias My04", objMciCmd2), "", 0, 0)
                mciSendString("play My04", "", 0, 0)
                ' ge closes My01, My02 and My04 after its interval and ge2 closes My03, freeing
                ' the aliases for the next hit.
                ge.Enabled = True

                objMciCmd = Application.StartupPath & "\" & "kansei022.mp3"
                mciSendString(String.Format("open ""{0}"" alias My03", objMciCmd), "", 0, 0)
                mciSendString("play My03", "", 0, 0)
                ge2.Enabled = True

            End If
            n = n + 1
        Loop Until n > 9
        Timer4.Enabled = False
        Timer5.Enabled = True
    End Sub

    ''' <summary>
    ''' End of every throw, hit or miss: puts the 10x10 ball back at the centre of mato8, hides both
    ''' bat images and offers go again only while throws remain.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick


        bo.Width = 10
        bo.Height = 10
        bo.Top = mato8.Top + (mato8.Height / 2) - bo.Height / 2
        bo.Left = mato8.Left + (mato8.Width / 2) - bo.Width / 2
        bo.Visible = False
        bat.Visible = False
        bat2.Visible = False
        ' With no throws left, go stays hidden and only re is offered.
        If Label4.Text <> 0 Then
            go.Enabled = True
            go.Visible = True
        End If
        re.Visible = True
        Timer5.Enabled = False
    End Sub

    ''' <summary>
    ''' Each start picks at random one of five tracks, which loops under MySound, one of six
    ''' backgrounds copied from p1 to p6, and one of three colour schemes for the panels.
    ''' </summary>
    Private Sub strike_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objMciCmd As String
        Dim k As Integer
        Dim j As Integer
        Dim i As Integer
        Randomize()
        ' Int(5 * Rnd()) gives 0 to 4, so every case gets a track name, which is also the file
        ' name without its extension.
        k = Int(5 * Rnd())
        Select Case k
            Case 0
                Label6.Text = "battle08"
            Case 1
                Label6.Text = "battle11"
            Case 2
                Label6.Text = "battle26"
            Case 3
                Label6.Text = "boss02"
            Case 4
                Label6.Text = "boss08"
        End Select
        objMciCmd = Application.StartupPath & "\" & Label6.Text & ".mp3"
        mciSendString(String.Format("open ""{0}"" alias MySound", objMciCmd), "", 0, 0)
        mciSendString("play MySound repeat", "", 0, 0)

        Randomize()
        j = Int(6 * Rnd())
        Select Case j
            Case 0
                Me.BackgroundImage = p1.BackgroundImage
            Case 1
                Me.BackgroundImage = p2.BackgroundImage
            Case 2
                Me.BackgroundImage = p3.BackgroundImage
            Case 3
                Me.BackgroundImage = p4.BackgroundImage
            Case 4
                Me.BackgroundImage = p5.BackgroundImage
            Case 5
                Me.BackgroundImage = p6.BackgroundImage
        End Select

        Randomize()
        ' Three colour schemes; each sets the back and fore colour of the odd panels (1, 3, 5, 7,
        ' 9) and only the back colour of the even ones (2, 4, 6, 8).
        i = Int(3 * Rnd())
        Select Case i
            Case 0
                Dim A1 As Integer = 1
                Do
                    Me.Controls("mato" & A1).BackColor = Color.Lime
                    Me.Controls("mato" & A1).ForeColor = Color.DeepPink
                    A1 += 2
                Loop Until A1 > 9
                Dim A2 As Integer = 2
                Do
                    Me.Controls("mato" & A2).BackColor = Color.Aqua
                    A2 += 2
                Loop Until A2 > 8
            Case 1
                Dim A1 As Integer = 1
                Do
                    Me.Controls("mato" & A1).BackColor = Color.RoyalBlue
                    Me.Controls("mato" & A1).ForeColor = Color.Gold
                    A1 += 2
                Loop Until A1 > 9
                Dim A2 As Integer = 2
                Do
                    Me.Controls("mato" & A2).BackColor = Color.Violet
                    A2 += 2
                Loop Until A2 > 8

            Case 2
                Dim A1 As Integer = 1
                Do
                    Me.Controls("mato" & A1).BackColor = Color.Orange
                    Me.Controls("mato" & A1).ForeColor = Color.Black
                    A1 += 2
                Loop Until A1 > 9
                Dim A2 As Integer = 2
                Do
                    Me.Controls("mato" & A2).BackColor = Color.LightGray
                    A2 += 2
                Loop Until A2 > 8

        End Select


    End Sub

    ''' <summary>
    ''' Stops and closes the hit, miss and panel-break sounds so their aliases can be opened again
    ''' by the next throw.
    ''' </summary>
    Private Sub ge_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ge.Tick
        mciSendString("stop My01", "", 0, 0)
        mciSendString("close My01", "", 0, 0)
        mciSendString("stop My02", "", 0, 0)
        mciSendString("close My02", "", 0, 0)
        mciSendString("stop My04", "", 0, 0)
        mciSendString("close My04", "", 0, 0)
        ge.Enabled = False
    End Sub

    ''' <summary>
    ''' Stops and closes the cheer sound separately, on its own timer, since it is opened under its
    ''' own alias.
    ''' </summary>
    Private Sub ge2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ge2.Tick
        mciSendString("stop My03", "", 0, 0)
        mciSendString("close My03", "", 0, 0)

        ge2.Enabled = False

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://homepage.example/")
    End Sub

    ''' <summary>
    ''' Runs whenever mt changes; only the value 9, all panels down, ends the stage. Which message
    ''' appears depends on whether se was already visible, meaning this is the second clear.
    ''' </summary>
    Private Sub mt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mt.TextChanged
        Dim objMciCmd As String
        If mt.Text = 9 Then
            If se.Visible = False Then
                keka.Text = "第一ステージクリア"
            Else
                keka.Text = "パーフェクト達成"
                ' On the second clear the result text starts blinking and the looping background
                ' track is replaced by My05.
                tenmetu.Enabled = True
                mciSendString("stop MySound", "", 0, 0)
                mciSendString("close MySound", "", 0, 0)
                objMciCmd = Application.StartupPath & "\" & "サウスポー.mp3"


                mciSendString(String.Format("open ""{0}"" alias My05", objMciCmd), "", 0, 0)
                mciSendString("play My05", "", 0, 0)

            End If
            ' Showing se offers the next round and also switches go_Click to the faster base
            ' speed.
            se.Visible = True
            keka.Visible = True
            mask.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Starting edt rather than showing the score here lets the final result appear after a delay.
    ''' </summary>
    Private Sub Label4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.TextChanged
        If Label4.Text = 0 Then
            edt.Enabled = True
        End If
    End Sub

    Private Sub edt_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt.Tick
        ' A full clear already shows its own message from mt_TextChanged, so the record count is
        ' shown only when fewer than 9 panels fell.
        If Val(mt.Text) <> 9 Then
            keka.Visible = True
            keka.Text = "記録" & mt.Text & "枚"
        End If
        edt.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts a new round: it picks music, background and colours the same way as strike_Load, then
    ''' resets the panels, the count and the throws.
    ''' </summary>
    Private Sub se_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles se.Click
        Dim j, A3, i, k As Integer
        Dim objMciCmd As String
        ' The previous track and the perfect tune My05 are closed so both aliases can be opened again.
        mciSendString("close MySound", "", 0, 0)
        mciSendString("close My05", "", 0, 0)
        Randomize()
        k = Int(5 * Rnd())
        Select Case k
            Case 0
                Label6.Text = "battle08"
            Case 1
                Label6.Text = "battle11"
            Case 2
                Label6.Text = "battle26"
            Case 3
                Label6.Text = "boss02"
            Case 4
                Label6.Text = "boss08"
        End Select
        objMciCmd = Application.StartupPath & "\" & Label6.Text & ".mp3"
        mciSendString(String.Format("open ""{0}"" alias MySound", objMciCmd), "", 0, 0)
        mciSendString("play MySound repeat", "", 0, 0)

        Randomize()
        j = Int(6 * Rnd())
        Select Case j
            Case 0
                Me.BackgroundImage = p1.BackgroundImage
            Case 1
                Me.BackgroundImage = p2.BackgroundImage
            Case 2
                Me.BackgroundImage = p3.BackgroundImage
            Case 3
                Me.BackgroundImage = p4.BackgroundImage
            Case 4
                Me.BackgroundImage = p5.BackgroundImage
            Case 5
                Me.BackgroundImage = p6.BackgroundImage
        End Select

        ' A3 plays the part that i plays in strike_Load; i is reused below as the panel loop
        ' counter.
        Randomize()
        A3 = Int(3 * Rnd())
        Select Case A3
            Case 0
                Dim A1 As Integer = 1
                Do
                    Me.Controls("mato" & A1).BackColor = Color.Lime
                    Me.Controls("mato" & A1).ForeColor = Color.DeepPink
                    A1 += 2
                Loop Until A1 > 9
                Dim A2 As Integer = 2
                Do
                    Me.Controls("mato" & A2).BackColor = Color.Aqua
                    A2 += 2
                Loop Until A2 > 8
            Case 1
                Dim A1 As Integer = 1
                Do
                    Me.Controls("mato" & A1).BackColor = Color.RoyalBlue
                    Me.Controls("mato" & A1).ForeColor = Color.Gold
                    A1 += 2
                Loop Until A1 > 9
                Dim A2 As Integer = 2
                Do
                    Me.Controls("mato" & A2).BackColor = Color.Violet
                    A2 += 2
                Loop Until A2 > 8

            Case 2
                Dim A1 As Integer = 1
                Do
                    Me.Controls("mato" & A1).BackColor = Color.Orange
                    Me.Controls("mato" & A1).ForeColor = Color.Black
                    A1 += 2
                Loop Until A1 > 9
                Dim A2 As Integer = 2
                Do
                    Me.Controls("mato" & A2).BackColor = Color.LightGray
                    A2 += 2
                Loop Until A2 > 8

        End Select
        keka.Visible = False
        mask.Visible = False
        go.Visible = True

        tenmetu.Enabled = False
        ' Resetting mt fires mt_TextChanged with 0, which does nothing; Label4 = 12 gives a fresh
        ' set of twelve throws.
        mt.Text = 0
        Label4.Text = 12
        ' Brings back every panel and blanks its m label, so the next sum in Timer4 starts again
        ' from 0.
        For i = 1 To 9
            Me.Controls("mato" & i).Visible = True
            Me.Controls("m" & i).Text = ""
        Next
        bo.BackgroundImage = p10.BackgroundImage
        bo2.BackgroundImage = p10.BackgroundImage
    End Sub

    ''' <summary>
    ''' Makes the result text blink: each tick flips its visibility; se_Click stops it by disabling
    ''' tenmetu.
    ''' </summary>
    Private Sub tenmetu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tenmetu.Tick
        If keka.Visible = False Then
            keka.Visible = True
        Else
            keka.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closes the instructions panel and only then shows go, so the first throw can start.
    ''' </summary>
    Private Sub setuok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setuok.Click
        setu.Visible = False
        setuok.Visible = False
        go.Visible = True
    End Sub

    ''' <summary>
    ''' Opens the text file in the application folder through the shell's default handler for .txt
    ''' files.
    ''' </summary>
    Private Sub oyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oyo.Click
        System.Diagnostics.Process.Start(Application.StartupPath & "\" & "お読みくださいstrike.txt")
    End Sub
End Class
