<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pctH1 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.最前面に表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.タイトルバーを消すToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pctH2 = New System.Windows.Forms.PictureBox()
        Me.pctM1 = New System.Windows.Forms.PictureBox()
        Me.pctM2 = New System.Windows.Forms.PictureBox()
        Me.pctS1 = New System.Windows.Forms.PictureBox()
        Me.pctS2 = New System.Windows.Forms.PictureBox()
        Me.pctColon1 = New System.Windows.Forms.PictureBox()
        Me.pctColon2 = New System.Windows.Forms.PictureBox()
        Me.pctAM = New System.Windows.Forms.PictureBox()
        Me.pctPM = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.pctH1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.pctH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctColon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctColon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctH1
        '
        Me.pctH1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctH1.ErrorImage = My.Resources.Resources._8
        Me.pctH1.Image = My.Resources.Resources._8
        Me.pctH1.InitialImage = My.Resources.Resources._8
        Me.pctH1.Location = New System.Drawing.Point(16, 17)
        Me.pctH1.Name = "pctH1"
        Me.pctH1.Size = New System.Drawing.Size(33, 49)
        Me.pctH1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctH1.TabIndex = 1
        Me.pctH1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.最前面に表示ToolStripMenuItem, Me.タイトルバーを消すToolStripMenuItem, Me.閉じるToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 92)
        '
        '最前面に表示ToolStripMenuItem
        '
        Me.最前面に表示ToolStripMenuItem.Name = "最前面に表示ToolStripMenuItem"
        Me.最前面に表示ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.最前面に表示ToolStripMenuItem.Text = "最前面に表示"
        '
        'タイトルバーを消すToolStripMenuItem
        '
        Me.タイトルバーを消すToolStripMenuItem.Name = "タイトルバーを消すToolStripMenuItem"
        Me.タイトルバーを消すToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.タイトルバーを消すToolStripMenuItem.Text = "タイトルバーを消す"
        '
        'pctH2
        '
        Me.pctH2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctH2.ErrorImage = My.Resources.Resources._8
        Me.pctH2.Image = My.Resources.Resources._8
        Me.pctH2.InitialImage = My.Resources.Resources._8
        Me.pctH2.Location = New System.Drawing.Point(55, 17)
        Me.pctH2.Name = "pctH2"
        Me.pctH2.Size = New System.Drawing.Size(33, 49)
        Me.pctH2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctH2.TabIndex = 1
        Me.pctH2.TabStop = False
        '
        'pctM1
        '
        Me.pctM1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctM1.ErrorImage = My.Resources.Resources._8
        Me.pctM1.Image = My.Resources.Resources._8
        Me.pctM1.InitialImage = My.Resources.Resources._8
        Me.pctM1.Location = New System.Drawing.Point(133, 17)
        Me.pctM1.Name = "pctM1"
        Me.pctM1.Size = New System.Drawing.Size(33, 49)
        Me.pctM1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctM1.TabIndex = 1
        Me.pctM1.TabStop = False
        '
        'pctM2
        '
        Me.pctM2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctM2.ErrorImage = My.Resources.Resources._8
        Me.pctM2.Image = My.Resources.Resources._8
        Me.pctM2.InitialImage = My.Resources.Resources._8
        Me.pctM2.Location = New System.Drawing.Point(173, 17)
        Me.pctM2.Name = "pctM2"
        Me.pctM2.Size = New System.Drawing.Size(33, 49)
        Me.pctM2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctM2.TabIndex = 1
        Me.pctM2.TabStop = False
        '
        'pctS1
        '
        Me.pctS1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctS1.ErrorImage = My.Resources.Resources._8
        Me.pctS1.Image = My.Resources.Resources._8
        Me.pctS1.InitialImage = My.Resources.Resources._8
        Me.pctS1.Location = New System.Drawing.Point(245, 17)
        Me.pctS1.Name = "pctS1"
        Me.pctS1.Size = New System.Drawing.Size(33, 49)
        Me.pctS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctS1.TabIndex = 1
        Me.pctS1.TabStop = False
        '
        'pctS2
        '
        Me.pctS2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctS2.ErrorImage = CType(resources.GetObject("pctS2.ErrorImage"), System.Drawing.Image)
        Me.pctS2.Image = CType(resources.GetObject("pctS2.Image"), System.Drawing.Image)
        Me.pctS2.InitialImage = My.Resources.Resources._8
        Me.pctS2.Location = New System.Drawing.Point(284, 17)
        Me.pctS2.Name = "pctS2"
        Me.pctS2.Size = New System.Drawing.Size(33, 49)
        Me.pctS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctS2.TabIndex = 1
        Me.pctS2.TabStop = False
        '
        'pctColon1
        '
        Me.pctColon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctColon1.ErrorImage = My.Resources.Resources.DOT
        Me.pctColon1.Image = My.Resources.Resources.DOT
        Me.pctColon1.InitialImage = My.Resources.Resources.DOT
        Me.pctColon1.Location = New System.Drawing.Point(94, 17)
        Me.pctColon1.Name = "pctColon1"
        Me.pctColon1.Size = New System.Drawing.Size(33, 49)
        Me.pctColon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctColon1.TabIndex = 1
        Me.pctColon1.TabStop = False
        '
        'pctColon2
        '
        Me.pctColon2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctColon2.ErrorImage = My.Resources.Resources.DOT
        Me.pctColon2.Image = My.Resources.Resources.DOT
        Me.pctColon2.InitialImage = My.Resources.Resources.DOT
        Me.pctColon2.Location = New System.Drawing.Point(212, 17)
        Me.pctColon2.Name = "pctColon2"
        Me.pctColon2.Size = New System.Drawing.Size(33, 49)
        Me.pctColon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctColon2.TabIndex = 1
        Me.pctColon2.TabStop = False
        '
        'pctAM
        '
        Me.pctAM.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctAM.ErrorImage = My.Resources.Resources.AM
        Me.pctAM.Image = My.Resources.Resources.AM
        Me.pctAM.InitialImage = My.Resources.Resources.AM
        Me.pctAM.Location = New System.Drawing.Point(337, 17)
        Me.pctAM.Name = "pctAM"
        Me.pctAM.Size = New System.Drawing.Size(36, 22)
        Me.pctAM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctAM.TabIndex = 1
        Me.pctAM.TabStop = False
        '
        'pctPM
        '
        Me.pctPM.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pctPM.ErrorImage = My.Resources.Resources.PM
        Me.pctPM.Image = My.Resources.Resources.PM
        Me.pctPM.InitialImage = My.Resources.Resources.PM
        Me.pctPM.Location = New System.Drawing.Point(337, 44)
        Me.pctPM.Name = "pctPM"
        Me.pctPM.Size = New System.Drawing.Size(36, 22)
        Me.pctPM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctPM.TabIndex = 1
        Me.pctPM.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.閉じるToolStripMenuItem.Text = "閉じる"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(384, 81)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.pctColon2)
        Me.Controls.Add(Me.pctColon1)
        Me.Controls.Add(Me.pctPM)
        Me.Controls.Add(Me.pctAM)
        Me.Controls.Add(Me.pctS2)
        Me.Controls.Add(Me.pctS1)
        Me.Controls.Add(Me.pctM2)
        Me.Controls.Add(Me.pctM1)
        Me.Controls.Add(Me.pctH2)
        Me.Controls.Add(Me.pctH1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 120)
        Me.MinimumSize = New System.Drawing.Size(380, 80)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "デジタル時計"
        CType(Me.pctH1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.pctH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctColon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctColon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pctH1 As PictureBox
    Friend WithEvents pctH2 As PictureBox
    Friend WithEvents pctM1 As PictureBox
    Friend WithEvents pctM2 As PictureBox
    Friend WithEvents pctS1 As PictureBox
    Friend WithEvents pctS2 As PictureBox
    Friend WithEvents pctColon1 As PictureBox
    Friend WithEvents pctColon2 As PictureBox
    Friend WithEvents pctAM As PictureBox
    Friend WithEvents pctPM As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 最前面に表示ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents タイトルバーを消すToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 閉じるToolStripMenuItem As ToolStripMenuItem
End Class
