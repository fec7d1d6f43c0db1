''' <summary>
''' Simulates a block on a spring with static and kinetic friction and animates it on a Windows
''' form. The Start handler reads the parameters, draws the track and friction-limit guide lines,
''' then steps the motion with a fixed time step. On each step it calls Spring to redraw the spring
''' in PictureBox1 and Graph to add one dot of the position–time plot. Each drawing routine creates
''' and disposes its own Graphics, so a repaint erases the drawings. The Stop button closes the
''' form.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The whole simulation runs inside this handler without yielding, so the form handles no other
    ''' clicks until the loop ends.
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Dim direct As Integer   '運動の方向
        Dim elapsed As Double
        '変数代入 m:質量，v:初速度，gp:重力加速度，dt:タイムステップ
        '@Gr:Graphicsオブジェクト
        Dim Gr As Graphics = Me.CreateGraphics()

        Dim gp As Double = 9.8
        Dim halfPeriod As Double
        Dim dt As Double    'タイムステップ

        '- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -
        Dim h As Double = 2.5 '物体のサイズはh*h(一辺hの立法体)
        ' At 100 px per metre, h = 2.5 m becomes 250 px.
        Dim kanzan As Integer = 100    '　長さ(m)から表示(px)への換算
        h = h * kanzan
        '- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -

        '初期値を入力 m質量 kばね定数　c0最大静止摩擦係数　dc0運動摩擦係数　v速度 x位置座標
        Dim m As Double = Val(MassUpDown.Text)      '質量
        Dim k As Double = Val(SpringUpDown.Text)    'ばね定数
        Dim c0 As Double = Val(StaticUpDown.Text)   '最大静止摩擦係数
        Dim dc0 As Double = Val(DynamicUpDown.Text) '運動摩擦係数
        Dim x As Double = Val(InitialPositionUpDown.Text)    '座標x
        Dim v As Double = Val(InitialVelocityUpDown.Text)    '初速度
        '-------------------------------------------------

        Dim a, velocity, xr, time As Double
        time = 0

        Dim w As Double
        ' Angular frequency sqrt(k/m); for example, k = 4 and m = 1 give w = 2 and a period of π,
        ' about 3.14 s.
        w = Math.Sqrt(k / m)
        halfPeriod = Math.PI / w
        ' With w = 2, dt is π / 6000, about 0.00052 s.
        dt = (2 * Math.PI / w) / 6000

        OmegaBox.Text = Format(w, "##.##")
        PeriodTextBox.Text = Format(2 * Math.PI / w, "##.##")

        velocity = v : xr = x
        Dim lastX As Double
        Dim tbairitu As Double  'グラフ表示での時間の倍率(px/s)
        Dim sw As Integer
        Dim t_start, t_end, L0plusx As Integer

        lastX = xr
        tbairitu = 250 / (10 * halfPeriod)

        sw = 0
        t_start = 370
        ' L0 = 370 − 250 = 120 px is the wall; the marker at L0 + h = 370 equals t_start, so zero
        ' displacement lines up with the plot's vertical axis.
        Dim L0 As Integer = CInt(t_start - h)

        'グラフ表示について
        '- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -
        L0plusx = 160
        t_end = L0plusx + 250
        ' Clears the form first, so the previous run's track and plot are erased before this run
        ' draws.
        Refresh()
        '台(物体を動ける部分)の描画
        Gr.DrawLine(Pens.Blue, L0, L0plusx, L0 + 500, L0plusx)
        Gr.DrawLine(Pens.BlueViolet, L0 + CInt(h), L0plusx - 5, L0 + CInt(h), L0plusx)

        'Mass単位の物体の描画
        Gr.DrawLine(Pens.Orange, L0 + CInt(h + x * kanzan), L0plusx - 5, L0 + CInt(h + x * kanzan), L0plusx)

        '-------------------------------------------------
        'x目盛り線表示
        Gr.DrawLine(Pens.Blue, t_start, L0plusx, t_start, t_end)

        ' The red lines sit at ±c0·m·g/k, where the spring force equals maximum static friction; m
        ' = 1, k = 4 and c0 = 0.2 give 0.49 m, drawn 49 px either side.
        Gr.DrawLine(Pens.Red, t_start - CInt(kanzan * c0 * m * gp / k), L0plusx, t_start - CInt(kanzan * c0 * m * gp / k), t_end)
        Gr.DrawLine(Pens.Red, t_start + CInt(kanzan * c0 * m * gp / k), L0plusx, t_start + CInt(kanzan * c0 * m * gp / k), t_end)

        ' The green lines at ±dc0·m·g/k mark how far kinetic friction shifts the balance point of
        ' each swing.
        Gr.DrawLine(Pens.Green, t_start - CInt(kanzan * dc0 * m * gp / k), L0plusx, t_start - CInt(kanzan * dc0 * m * gp / k), t_end)
        Gr.DrawLine(Pens.Green, t_start + CInt(kanzan * dc0 * m * gp / k), L0plusx, t_start + CInt(kanzan * dc0 * m * gp / k), t_end)
        '-------------------------------------------------

        '--------------------------------------------------------------------------------------------------------------------
        Dim d As Double
        'バネの収縮と戻りのための条件分岐
        Select Case x
            ' direct is the sign of the friction term in the acceleration, set against the
            ' expected first motion. With x = 0 and v = 0 it is 0, and the loop exits on its first
            ' pass.
            Case Is > 0    '最初のxの方向がプラス方向の場合
                Select Case v
                    Case Is <= 0  '最初の速度が0以下の場合
                        direct = 1
                    Case Is > 0  '最初の速度が正方向の場合
                        direct = -1
                End Select
            Case Is = 0        '最初のxの方向が0の場合
                Select Case v
                    Case Is > 0       '最初の速度が正方向の場合
                        direct = -1
                    Case Is = 0       '最初の速度が0方向の場合
                        direct = 0  '全くうごかず
                    Case Is < 0   '最初の速度が負方向の場合
                        direct = 1
                End Select
            Case Is < 0       '最初のxの方向がマイナスの場合
                Select Case v
                    Case Is >= 0       '最初の速度が正方向の場合
                        direct = -1
                    Case Is < 0       '最初の速度が負方向の場合
                        direct = 1
                End Select
        End Select

        ' Because tbairitu = 250 / (10 * halfPeriod), the plot reaches 250 px after ten half
        ' periods. With w = 2, halfPeriod is about 1.57 s and the run stops after about 15.7 s.
        Do While L0plusx + time * tbairitu < t_end
            ' Spring acceleration plus kinetic friction; with direct = −1 while moving toward +x,
            ' friction always decelerates. The loop also exits once speed is under 0.1 and k·|x| ≤
            ' c0·m·g, where static friction would hold the block.
            a = (-w * w * xr) + (direct * dc0 * gp) '加速度
            ' Only the first step has time = 0. Moving the velocity by half a step there staggers
            ' velocity and position by half a step, as in a leapfrog scheme.
            If time = 0 Then
                velocity = velocity + a * (dt / 2)  '速度
            Else
                velocity = velocity + a * dt
            End If
            xr = xr + velocity * dt                                                   '座標
            d = xr - lastX
            ' Recomputes direct from the last step's displacement with the same convention, so
            ' friction follows each reversal.
            Select Case d
                Case Is > 0
                    direct = -1
                Case Is = 0
                    direct = 0
                Case Is < 0
                    direct = 1
            End Select
            lastX = xr '各dt毎にlastXを上書き
            If (sw = 0 And Math.Abs(velocity) < 0.1) Then
                sw = 1
                elapsed = 0
            End If
            If elapsed > halfPeriod Then    'グラフ目盛り倍率用
                elapsed = 0
            End If
            '上下限速度でloopを終了
            If Math.Abs(velocity) < 0.1 AndAlso Math.Abs(xr) <= c0 * m * gp / k Then Exit Do
            '-------------------------------------------------
            'ばねの描画
            Me.Spring(L0, h, xr, kanzan)
            'グラフ表示
            Graph(h, L0, L0plusx, xr, time, tbairitu)
            ' Time advances only after drawing, so the dot at time 0 shows the position after one
            ' step.
            time = time + dt
            elapsed = elapsed + dt
            '-------------------------------------------------
        Loop
        Gr.Dispose()
    End Sub

    '関数

    'ばねの描画
    Private Sub Spring(ByVal wallX As Object, ByVal L0 As Object, ByVal x As Object, ByVal kanzan As Object)

        Dim Gr As Graphics = PictureBox1.CreateGraphics()
        Dim br As New SolidBrush(Color.Black)
        Dim r(20) As Integer
        Dim L, i As Integer 'Lはコイルの間隙
        Dim ox, oy As Integer  '座標
        ' Erases the previous frame, so only the current spring remains.
        PictureBox1.Refresh()
        Gr.DrawLine(Pens.Black, wallX, 0, wallX, 100)
        '長さを決定するため比例計算
        L = (L0 + x * kanzan) / 21
        For i = 0 To 20
            ' Makes r alternate +20 and −20; because i = 1 is odd, the zigzag starts upward.
            r(i) = CInt((-1) ^ i * 20)
        Next
        oy = 40
        '座標決定
        ox = wallX + CInt(x)
        'バネの描画
        Gr.DrawLine(Pens.Blue, ox, oy - 10, ox + CInt(L / 2), oy)
        ' The spring spans L/2 + 20·L + L/2 = 21·L. For xr = 0.5, L = (250 + 50) / 21 ≈ 14.3,
        ' stored as 14.
        ox = ox + CInt(L / 2)
        For i = 1 To 20

            ' After 20 segments the ±20 offsets cancel, so oy returns to 40 before the end lead
            ' rises to 30.
            Gr.DrawLine(Pens.Blue, ox, oy, ox + L, oy + r(i))
            ox = ox + L
            oy = oy + r(i)
        Next i
        Gr.DrawLine(Pens.Blue, ox, oy, ox + CInt(L / 2), oy - 10)

        ' The 10 × 10 ball is centred at oy − 10 = 30, level with the spring's end lead.
        Gr.FillEllipse(br, ox + 5, oy - 15, 10, 10)
        Gr.Dispose()
        br.Dispose()
    End Sub

    '関数
    'グラフのポイントの描画
    Private Sub Graph(ByVal L0 As Object, ByVal wallX As Object, ByVal y0 As Object, ByVal x As Object, ByVal t As Object, ByVal tbairitu As Object)
        ' The plot is drawn on the form, not in PictureBox1, so PictureBox1.Refresh in Spring
        ' leaves earlier dots in place.
        Dim Gr As Graphics = Me.CreateGraphics()
        Dim br As New SolidBrush(Color.Black)
        ' Graph is called with (h, L0, L0plusx, xr, time, tbairitu), so the dot lands 370 + 100 *
        ' position across and 160 + time * tbairitu down.
        Gr.FillRectangle(br, wallX + CInt(L0 + x * 100), y0 + CInt(t * tbairitu), 2, 2)
        Gr.Dispose()
        br.Dispose()
    End Sub

    'ストップボタンがクリックされたとき
    Private Sub StopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopButton.Click
        ' Closing the form ends the application only when the loop is not running, since a click
        ' is handled only then.
        Me.Close()
    End Sub
End Class
