Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    Friend WithEvents gb1 As System.Windows.Forms.GroupBox
    Friend WithEvents AxShockwaveFlash9 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash8 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash7 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash6 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash4 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash3 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash2 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash5 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents AxShockwaveFlash11 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash12 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash13 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AxShockwaveFlash10 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash16 As AxShockwaveFlashObjects.AxShockwaveFlash
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.gb1 = New System.Windows.Forms.GroupBox
        Me.AxShockwaveFlash9 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash8 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash7 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash6 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash4 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash3 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash2 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash5 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.AxShockwaveFlash11 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash12 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash13 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AxShockwaveFlash10 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash16 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.gb1.SuspendLayout()
        CType(Me.AxShockwaveFlash9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gb1
        '
        Me.gb1.Controls.Add(Me.AxShockwaveFlash10)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash9)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash8)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash7)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash6)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash4)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash3)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash2)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash1)
        Me.gb1.Controls.Add(Me.AxShockwaveFlash5)
        Me.gb1.Controls.Add(Me.PictureBox2)
        Me.gb1.Location = New System.Drawing.Point(72, 80)
        Me.gb1.Name = "gb1"
        Me.gb1.Size = New System.Drawing.Size(792, 305)
        Me.gb1.TabIndex = 37
        Me.gb1.TabStop = False
        '
        'AxShockwaveFlash9
        '
        Me.AxShockwaveFlash9.ContainingControl = Me
        Me.AxShockwaveFlash9.Enabled = True
        Me.AxShockwaveFlash9.Location = New System.Drawing.Point(400, 192)
        Me.AxShockwaveFlash9.Name = "AxShockwaveFlash9"
        Me.AxShockwaveFlash9.OcxState = CType(resources.GetObject("AxShockwaveFlash9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash9.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash9.TabIndex = 38
        '
        'AxShockwaveFlash8
        '
        Me.AxShockwaveFlash8.ContainingControl = Me
        Me.AxShockwaveFlash8.Enabled = True
        Me.AxShockwaveFlash8.Location = New System.Drawing.Point(400, 136)
        Me.AxShockwaveFlash8.Name = "AxShockwaveFlash8"
        Me.AxShockwaveFlash8.OcxState = CType(resources.GetObject("AxShockwaveFlash8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash8.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash8.TabIndex = 37
        '
        'AxShockwaveFlash7
        '
        Me.AxShockwaveFlash7.ContainingControl = Me
        Me.AxShockwaveFlash7.Enabled = True
        Me.AxShockwaveFlash7.Location = New System.Drawing.Point(400, 80)
        Me.AxShockwaveFlash7.Name = "AxShockwaveFlash7"
        Me.AxShockwaveFlash7.OcxState = CType(resources.GetObject("AxShockwaveFlash7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash7.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash7.TabIndex = 36
        '
        'AxShockwaveFlash6
        '
        Me.AxShockwaveFlash6.ContainingControl = Me
        Me.AxShockwaveFlash6.Enabled = True
        Me.AxShockwaveFlash6.Location = New System.Drawing.Point(400, 24)
        Me.AxShockwaveFlash6.Name = "AxShockwaveFlash6"
        Me.AxShockwaveFlash6.OcxState = CType(resources.GetObject("AxShockwaveFlash6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash6.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash6.TabIndex = 35
        '
        'AxShockwaveFlash4
        '
        Me.AxShockwaveFlash4.ContainingControl = Me
        Me.AxShockwaveFlash4.Enabled = True
        Me.AxShockwaveFlash4.Location = New System.Drawing.Point(32, 192)
        Me.AxShockwaveFlash4.Name = "AxShockwaveFlash4"
        Me.AxShockwaveFlash4.OcxState = CType(resources.GetObject("AxShockwaveFlash4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash4.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash4.TabIndex = 33
        '
        'AxShockwaveFlash3
        '
        Me.AxShockwaveFlash3.ContainingControl = Me
        Me.AxShockwaveFlash3.Enabled = True
        Me.AxShockwaveFlash3.Location = New System.Drawing.Point(32, 136)
        Me.AxShockwaveFlash3.Name = "AxShockwaveFlash3"
        Me.AxShockwaveFlash3.OcxState = CType(resources.GetObject("AxShockwaveFlash3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash3.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash3.TabIndex = 32
        '
        'AxShockwaveFlash2
        '
        Me.AxShockwaveFlash2.ContainingControl = Me
        Me.AxShockwaveFlash2.Enabled = True
        Me.AxShockwaveFlash2.Location = New System.Drawing.Point(32, 80)
        Me.AxShockwaveFlash2.Name = "AxShockwaveFlash2"
        Me.AxShockwaveFlash2.OcxState = CType(resources.GetObject("AxShockwaveFlash2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash2.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash2.TabIndex = 31
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.ContainingControl = Me
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(32, 24)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash1.TabIndex = 28
        '
        'AxShockwaveFlash5
        '
        Me.AxShockwaveFlash5.ContainingControl = Me
        Me.AxShockwaveFlash5.Enabled = True
        Me.AxShockwaveFlash5.Location = New System.Drawing.Point(32, 248)
        Me.AxShockwaveFlash5.Name = "AxShockwaveFlash5"
        Me.AxShockwaveFlash5.OcxState = CType(resources.GetObject("AxShockwaveFlash5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash5.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash5.TabIndex = 30
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(872, 448)
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        '
        'AxShockwaveFlash11
        '
        Me.AxShockwaveFlash11.Enabled = True
        Me.AxShockwaveFlash11.Location = New System.Drawing.Point(80, 400)
        Me.AxShockwaveFlash11.Name = "AxShockwaveFlash11"
        Me.AxShockwaveFlash11.OcxState = CType(resources.GetObject("AxShockwaveFlash11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash11.Size = New System.Drawing.Size(136, 72)
        Me.AxShockwaveFlash11.TabIndex = 39
        '
        'AxShockwaveFlash12
        '
        Me.AxShockwaveFlash12.Enabled = True
        Me.AxShockwaveFlash12.Location = New System.Drawing.Point(896, 224)
        Me.AxShockwaveFlash12.Name = "AxShockwaveFlash12"
        Me.AxShockwaveFlash12.OcxState = CType(resources.GetObject("AxShockwaveFlash12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash12.Size = New System.Drawing.Size(136, 72)
        Me.AxShockwaveFlash12.TabIndex = 40
        '
        'AxShockwaveFlash13
        '
        Me.AxShockwaveFlash13.Enabled = True
        Me.AxShockwaveFlash13.Location = New System.Drawing.Point(896, 312)
        Me.AxShockwaveFlash13.Name = "AxShockwaveFlash13"
        Me.AxShockwaveFlash13.OcxState = CType(resources.GetObject("AxShockwaveFlash13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash13.Size = New System.Drawing.Size(136, 72)
        Me.AxShockwaveFlash13.TabIndex = 41
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1048, 510)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'AxShockwaveFlash10
        '
        Me.AxShockwaveFlash10.ContainingControl = Me
        Me.AxShockwaveFlash10.Enabled = True
        Me.AxShockwaveFlash10.Location = New System.Drawing.Point(400, 248)
        Me.AxShockwaveFlash10.Name = "AxShockwaveFlash10"
        Me.AxShockwaveFlash10.OcxState = CType(resources.GetObject("AxShockwaveFlash10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash10.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash10.TabIndex = 39
        '
        'AxShockwaveFlash16
        '
        Me.AxShockwaveFlash16.Enabled = True
        Me.AxShockwaveFlash16.Location = New System.Drawing.Point(176, 24)
        Me.AxShockwaveFlash16.Name = "AxShockwaveFlash16"
        Me.AxShockwaveFlash16.OcxState = CType(resources.GetObject("AxShockwaveFlash16.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash16.Size = New System.Drawing.Size(670, 41)
        Me.AxShockwaveFlash16.TabIndex = 50
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1040, 476)
        Me.Controls.Add(Me.AxShockwaveFlash16)
        Me.Controls.Add(Me.gb1)
        Me.Controls.Add(Me.AxShockwaveFlash11)
        Me.Controls.Add(Me.AxShockwaveFlash12)
        Me.Controls.Add(Me.AxShockwaveFlash13)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "せ ん た く が め ん"
        Me.gb1.ResumeLayout(False)
        CType(Me.AxShockwaveFlash9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
