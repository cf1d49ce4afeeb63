'Form1 と AboutBox1 を、プログラムと同じようにボタンやメニューから動かすテスト。
Public Class Form1Tests

    ''' <summary>
    ''' Showing the form raises its Load event, so each test starts from the state the program sets
    ''' up at startup.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    'タイマーやスライダーのイベントを、利用者の操作と同じく Handles に届ける
    Private Shared Sub Raise(control As Object, method As String, Optional times As Integer = 1)
        ' OnTick and OnScroll are protected, so they are found by reflection; invoking one raises
        ' the event synchronously, with no waiting on a real timer.
        Dim m = control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For i = 1 To times
            m.Invoke(control, New Object() {EventArgs.Empty})
        Next
    End Sub

    <Fact>
    Public Sub StartShowsAnEmptyBoard()
        Dim form = Shown()
        Assert.Equal({"", "", "", ""}, {form.txtRedP.Text, form.txtBlueP.Text, form.txtPoint.Text, form.txtPi.Text})
        Assert.True(form.btnStart.Enabled)
        Assert.False(form.btnStop.Enabled)
        Assert.Equal(1, form.TrackBar1.Value)
        ' The window is sized to leave a 20-pixel margin right of and below PicDescription.
        Assert.Equal(New Size(form.PicDescription.Right + 20, form.PicDescription.Bottom + 20), form.ClientSize)
        form.Close()
    End Sub

    <Fact>
    Public Sub TimerThrowsDartsAndShowsTheEstimate()
        Dim form = Shown()
        ' At the fastest setting the interval is 1001 - 1000 = 1 ms.
        form.TrackBar1.Value = 1000
        form.btnStart.PerformClick()
        Dim deadline = Date.Now.AddSeconds(20)
        ' DoEvents pumps messages so the real timer keeps firing until 20 throws are shown or 20
        ' seconds pass.
        While Val(form.txtPoint.Text) < 20 AndAlso Date.Now < deadline
            Application.DoEvents()
        End While
        form.btnStop.PerformClick()
        Dim red = CInt(form.txtRedP.Text), total = CInt(form.txtPoint.Text)
        Assert.True(total >= 20)
        Assert.Equal(total, red + CInt(form.txtBlueP.Text))
        ' The estimate is four times the share of red hits, e.g. 16 red of 20 gives 3.2.
        Assert.Equal(CDec(4 * (red / total)), CDec(form.txtPi.Text))
        form.Close()
    End Sub

    <Fact>
    Public Sub StopAndRestartGoOnCounting()
        Dim form = Shown()
        form.btnStart.PerformClick()
        ' Stopping after five throws and then restarting must keep the count, so the next tick
        ' shows 6.
        Raise(form.Timer1, "OnTick", 5)
        form.btnStop.PerformClick()
        Assert.False(form.Timer1.Enabled)
        Assert.Equal("再スタート", form.btnStart.Text)
        Assert.True(form.btnStart.Enabled)
        form.btnStart.PerformClick()
        Assert.True(form.Timer1.Enabled)
        Raise(form.Timer1, "OnTick")
        Assert.Equal("6", form.txtPoint.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SliderSetsTheSpeed()
        Dim form = Shown()
        form.TrackBar1.Value = 300
        form.btnStart.PerformClick()
        ' The interval is 1001 minus the slider value: 1001 - 300 = 701.
        Assert.Equal(701, form.Timer1.Interval)
        form.TrackBar1.Value = 1000
        ' Setting Value in code raises ValueChanged but not Scroll, so Scroll is raised by hand to
        ' act like a drag.
        Raise(form.TrackBar1, "OnScroll")
        Assert.Equal(1, form.Timer1.Interval)
        form.Close()
    End Sub

    <Fact>
    Public Sub StopsAfterTenThousandThrows()
        Dim form = Shown()
        form.btnStart.PerformClick()
        ' The extra tick past 10000 checks that no throw is counted once the limit stops the
        ' timer.
        Raise(form.Timer1, "OnTick", 10001)
        Assert.False(form.Timer1.Enabled)
        Assert.False(form.btnStop.Enabled)
        Assert.Equal("10000", form.txtPoint.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AgainClearsEverythingWhileRunning()
        Dim form = Shown()
        form.TrackBar1.Value = 500
        form.btnStart.PerformClick()
        Raise(form.Timer1, "OnTick", 50)
        ' Unlike Stop, the menu reset clears the texts, the slider and the whole canvas to white.
        form.TSMIAgain.PerformClick()
        Assert.False(form.Timer1.Enabled)
        Assert.Equal({"", "", "", ""}, {form.txtRedP.Text, form.txtBlueP.Text, form.txtPoint.Text, form.txtPi.Text})
        Assert.Equal(1, form.TrackBar1.Value)
        Dim canvas = CType(form.PicDarts.Image, Bitmap)
        For x = 0 To canvas.Width - 1
            For y = 0 To canvas.Height - 1
                Assert.Equal(Color.White.ToArgb(), canvas.GetPixel(x, y).ToArgb())
            Next
        Next
        form.btnStart.PerformClick()
        Raise(form.Timer1, "OnTick")
        ' Counting starts again from 1 after the reset.
        Assert.Equal("1", form.txtPoint.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub CloseMenuClosesTheWindow()
        Dim form = Shown()
        form.閉じるCToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub WindowOpensWhereItWasLeft()
        ' The saved position is set before the form loads so the test can check that Load applies
        ' it and closing writes it back.
        Dim settings = Global.確率による円周率の値.My.MySettings.Default
        settings.Left = 123
        settings.Top = 77
        Dim form = Shown()
        Assert.Equal(New Point(123, 77), form.Location)
        form.Location = New Point(200, 150)
        form.閉じるCToolStripMenuItem.PerformClick()
        Assert.Equal(200, settings.Left)
        Assert.Equal(150, settings.Top)
    End Sub

    <Fact>
    Public Sub VersionMenuShowsTheAboutBox()
        Dim form = Shown()
        Dim about As AboutBox1 = Nothing, modal As Boolean, owner As Form = Nothing
        ' ShowDialog blocks until the dialog closes, so this queued call runs inside its message
        ' loop to record the dialog's state and press OK.
        form.BeginInvoke(Sub()
                             about = CType(Application.OpenForms("AboutBox1"), AboutBox1)
                             modal = about.Modal
                             owner = about.Owner
                             about.OKButton.PerformClick()
                         End Sub)
        form.バージョン情報ATSMI.PerformClick()
        Assert.True(modal)
        Assert.Same(form, owner)
        Assert.Equal("バージョン情報", about.Text)
        Assert.Equal("StatisticPi", about.LabelProductName.Text)
        Assert.Equal("バージョン " & GetType(Form1).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
        Assert.False(about.Visible)
        form.Close()
    End Sub
End Class
