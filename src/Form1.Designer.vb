<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.PicDarts = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRedP = New System.Windows.Forms.TextBox()
        Me.txtBlueP = New System.Windows.Forms.TextBox()
        Me.txtPoint = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPi = New System.Windows.Forms.TextBox()
        Me.PicDescription = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMIAgain = New System.Windows.Forms.ToolStripMenuItem()
        Me.閉じるCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報ATSMI = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PicDarts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(20, 34)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.TabIndex = 0
        Me.btnStart.Text = "スタート"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(101, 34)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(75, 23)
        Me.btnStop.TabIndex = 1
        Me.btnStop.Text = "ストップ"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'PicDarts
        '
        Me.PicDarts.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicDarts.Location = New System.Drawing.Point(20, 280)
        Me.PicDarts.Name = "PicDarts"
        Me.PicDarts.Size = New System.Drawing.Size(200, 200)
        Me.PicDarts.TabIndex = 2
        Me.PicDarts.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "赤の点の数"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "点の数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "青の点の数"
        '
        'txtRedP
        '
        Me.txtRedP.Location = New System.Drawing.Point(87, 87)
        Me.txtRedP.Name = "txtRedP"
        Me.txtRedP.Size = New System.Drawing.Size(100, 19)
        Me.txtRedP.TabIndex = 6
        '
        'txtBlueP
        '
        Me.txtBlueP.Location = New System.Drawing.Point(87, 110)
        Me.txtBlueP.Name = "txtBlueP"
        Me.txtBlueP.Size = New System.Drawing.Size(100, 19)
        Me.txtBlueP.TabIndex = 7
        '
        'txtPoint
        '
        Me.txtPoint.Location = New System.Drawing.Point(87, 133)
        Me.txtPoint.Name = "txtPoint"
        Me.txtPoint.Size = New System.Drawing.Size(100, 19)
        Me.txtPoint.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 12)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "円周率の値"
        '
        'txtPi
        '
        Me.txtPi.Location = New System.Drawing.Point(87, 164)
        Me.txtPi.Name = "txtPi"
        Me.txtPi.Size = New System.Drawing.Size(100, 19)
        Me.txtPi.TabIndex = 10
        '
        'PicDescription
        '
        Me.PicDescription.Image = CType(resources.GetObject("PicDescription.Image"), System.Drawing.Image)
        Me.PicDescription.Location = New System.Drawing.Point(237, 90)
        Me.PicDescription.Name = "PicDescription"
        Me.PicDescription.Size = New System.Drawing.Size(553, 390)
        Me.PicDescription.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicDescription.TabIndex = 11
        Me.PicDescription.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(19, 279)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(202, 202)
        Me.Panel1.TabIndex = 12
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(116, 211)
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 45)
        Me.TrackBar1.TabIndex = 13
        Me.TrackBar1.TickFrequency = 200
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 225)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 12)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "ダーツを投げる速さ"
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Location = New System.Drawing.Point(183, 39)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(154, 12)
        Me.LblInfo.TabIndex = 15
        Me.LblInfo.Text = "※10000回投げると止まります。"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(799, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMIAgain, Me.閉じるCToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'TSMIAgain
        '
        Me.TSMIAgain.Name = "TSMIAgain"
        Me.TSMIAgain.Size = New System.Drawing.Size(152, 22)
        Me.TSMIAgain.Text = "もう一度(&A)"
        '
        '閉じるCToolStripMenuItem
        '
        Me.閉じるCToolStripMenuItem.Name = "閉じるCToolStripMenuItem"
        Me.閉じるCToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.閉じるCToolStripMenuItem.Text = "閉じる(&C)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報ATSMI})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報ATSMI
        '
        Me.バージョン情報ATSMI.Name = "バージョン情報ATSMI"
        Me.バージョン情報ATSMI.Size = New System.Drawing.Size(158, 22)
        Me.バージョン情報ATSMI.Text = "バージョン情報(&A)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 497)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.PicDescription)
        Me.Controls.Add(Me.txtPi)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPoint)
        Me.Controls.Add(Me.txtBlueP)
        Me.Controls.Add(Me.txtRedP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicDarts)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "StatisticPi"
        CType(Me.PicDarts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents PicDarts As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRedP As System.Windows.Forms.TextBox
    Friend WithEvents txtBlueP As System.Windows.Forms.TextBox
    Friend WithEvents txtPoint As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPi As System.Windows.Forms.TextBox
    Friend WithEvents PicDescription As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMIAgain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 閉じるCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報ATSMI As System.Windows.Forms.ToolStripMenuItem

End Class
