''' <summary>
''' Estimates pi by the Monte Carlo method. Each timer tick picks a random point in the unit square,
''' draws it as a small cross on a 200×200 bitmap (red inside the quarter circle of radius 1, blue
''' outside) and updates the counts and the estimate 4·red/total. The start and stop buttons run and
''' pause the timer, and the trackbar sets its interval. Reset clears the bitmap, the counters and
''' the text boxes. The window position is saved to settings on close and restored on load.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Kept for the form's lifetime so crosses from every tick accumulate; only CanvasClear wipes
    ''' it.
    ''' </summary>
    Dim canvas As Bitmap = New Bitmap(200, 200)  'キャンパス　200*200
    Dim iR, iB, iP As Integer
    Dim Pi As Decimal   'Pi
    Dim cRnd As Random = New Random()

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim g As Graphics = Graphics.FromImage(canvas)
        '品質を上げる設定にする
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim dX, dY As Single
        Dim dPX, dPY As Single
        Dim p1, p2 As Point
        Dim p3, p4 As Point
        Dim col As Pen

        dX = CSng(cRnd.NextDouble)  'xの乱数
        dY = CSng(cRnd.NextDouble)  'yの乱数
        dPX = 0                     '左下xを決める
        dPY = 200                   '左下yを決める

        ' The unit square is scaled to 200 pixels and y is flipped because bitmap y grows
        ' downward, so the circle's centre is the bottom-left corner. Example: dX=0.5, dY=0.25
        ' gives the centre (100,150), and the four points form a 3-pixel cross around it.
        p1 = New Point(dPX + 200 * dX - 1, dPY - 200 * dY)          '(x-1,y)の点
        p2 = New Point(dPX + 200 * dX + 1, dPY - 200 * dY)          '(x+1,y)の点
        p3 = New Point(dPX + 200 * dX, dPY - 200 * dY - 1)          '(x,y-1)の点
        p4 = New Point(dPX + 200 * dX, dPY - 200 * dY + 1)          '(x,y+1)の点

        ' The red share approaches the quarter circle's area, pi/4, which is why the estimate
        ' multiplies by 4.
        If dX ^ 2 + dY ^ 2 <= 1 Then col = Pens.Red : iR += 1 Else col = Pens.Blue : iB += 1 '中についていたら赤、外なら青
        'キャンパスに描画
        g.DrawLine(col, p1, p2)
        g.DrawLine(col, p3, p4)

        PicDarts.Image = canvas 'PicDartsのイメージにキャンバスを挿入

        g.Dispose()     '開放

        iP = iR + iB    '点の数

        '1万を超えればストップ
        If iP = 10001 Then
            Timer1.Stop()
            btnStop.Enabled = False
        Else
            ' Example: 785 red out of 1000 gives 4 × 0.785 = 3.14.
            Pi = 4 * (iR / iP)    '円周率の値を求める
            'ボックスに代入
            txtRedP.Text = iR
            txtBlueP.Text = iB
            txtPoint.Text = iP
            txtPi.Text = Pi
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Left = My.Settings.Left
        Me.Top = My.Settings.Top
        TrackBar1.Minimum = 1
        TrackBar1.Maximum = 1000
        Me.MinimizeBox = False
        Me.MaximizeBox = False

        Dim margin As Integer = 20
        Me.ClientSize = New Size(PicDescription.Location.X + PicDescription.Width + margin, PicDescription.Location.Y + PicDescription.Height + margin)

        Call Reset()
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        btnStart.Enabled = False
        btnStart.Text = "スタート"
        btnStop.Enabled = True
        Me.AcceptButton = btnStop
        ' Trackbar 1..1000 maps to an interval of 1000..1 ms, so a higher value runs faster and
        ' the interval stays positive.
        Timer1.Interval = 1001 - TrackBar1.Value
        Timer1.Start()
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        Timer1.Interval = 1001 - TrackBar1.Value '速さの変更
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        btnStop.Enabled = False
        btnStart.Enabled = True
        btnStart.Text = "再スタート"
        Me.AcceptButton = btnStart
        LblInfo.Select()
        Timer1.Stop()
    End Sub

    Private Sub CanvasClear() 'キャンパスをきれいにする
        Dim g As Graphics = Graphics.FromImage(canvas)
        Dim r As Rectangle = New Rectangle(0, 0, canvas.Width, canvas.Height)

        g.FillRectangle(Brushes.White, r)
        PicDarts.Image = canvas
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Also puts the trackbar back to its slowest setting. It does not stop the timer, so callers
    ''' that may be running must stop it first.
    ''' </summary>
    Private Sub Reset() 'すべてリセット

        btnStart.Enabled = True
        btnStart.Text = "スタート"
        Me.AcceptButton = btnStart
        btnStop.Enabled = False

        Call CanvasClear()

        txtRedP.Text = ""
        txtBlueP.Text = ""
        txtPoint.Text = ""
        txtPi.Text = ""
        Pi = 0
        iR = 0
        iB = 0
        iP = 0
        TrackBar1.Value = 1
    End Sub

    Private Sub TSMIAgain_Click(sender As Object, e As EventArgs) Handles TSMIAgain.Click
        ' Stopped before Reset so no further ticks draw on the cleared canvas or add to the zeroed
        ' counters.
        Timer1.Stop()
        Reset()
    End Sub

    Private Sub 閉じるCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 閉じるCToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub バージョン情報ATSMI_Click(sender As Object, e As EventArgs) Handles バージョン情報ATSMI.Click
        AboutBox1.ShowDialog(Me)
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Read back in Form1_Load on the next start.
        My.Settings.Left = Me.Left
        My.Settings.Top = Me.Top
    End Sub
End Class
