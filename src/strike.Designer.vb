<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strike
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(strike))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mato1 = New System.Windows.Forms.Label()
        Me.mato2 = New System.Windows.Forms.Label()
        Me.mato4 = New System.Windows.Forms.Label()
        Me.mato3 = New System.Windows.Forms.Label()
        Me.mato6 = New System.Windows.Forms.Label()
        Me.mato5 = New System.Windows.Forms.Label()
        Me.mato9 = New System.Windows.Forms.Label()
        Me.mato8 = New System.Windows.Forms.Label()
        Me.mato7 = New System.Windows.Forms.Label()
        Me.bo = New System.Windows.Forms.PictureBox()
        Me.bat = New System.Windows.Forms.PictureBox()
        Me.bat2 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.go = New System.Windows.Forms.Label()
        Me.re = New System.Windows.Forms.Label()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.m1 = New System.Windows.Forms.Label()
        Me.m2 = New System.Windows.Forms.Label()
        Me.m3 = New System.Windows.Forms.Label()
        Me.m4 = New System.Windows.Forms.Label()
        Me.m5 = New System.Windows.Forms.Label()
        Me.m6 = New System.Windows.Forms.Label()
        Me.m7 = New System.Windows.Forms.Label()
        Me.m8 = New System.Windows.Forms.Label()
        Me.m9 = New System.Windows.Forms.Label()
        Me.bo2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ge = New System.Windows.Forms.Timer(Me.components)
        Me.ge2 = New System.Windows.Forms.Timer(Me.components)
        Me.mt = New System.Windows.Forms.Label()
        Me.mtt = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.p2 = New System.Windows.Forms.PictureBox()
        Me.p3 = New System.Windows.Forms.PictureBox()
        Me.p4 = New System.Windows.Forms.PictureBox()
        Me.se = New System.Windows.Forms.Label()
        Me.keka = New System.Windows.Forms.Label()
        Me.edt = New System.Windows.Forms.Timer(Me.components)
        Me.p10 = New System.Windows.Forms.PictureBox()
        Me.mask = New System.Windows.Forms.Label()
        Me.tenmetu = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.p5 = New System.Windows.Forms.PictureBox()
        Me.p6 = New System.Windows.Forms.PictureBox()
        Me.setu = New System.Windows.Forms.Label()
        Me.setuok = New System.Windows.Forms.Label()
        Me.oyo = New System.Windows.Forms.Label()
        CType(Me.bo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bat2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'mato1
        '
        Me.mato1.BackColor = System.Drawing.Color.Lime
        Me.mato1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato1.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato1.ForeColor = System.Drawing.Color.DeepPink
        Me.mato1.Location = New System.Drawing.Point(337, 43)
        Me.mato1.Name = "mato1"
        Me.mato1.Size = New System.Drawing.Size(60, 60)
        Me.mato1.TabIndex = 0
        Me.mato1.Text = "1"
        Me.mato1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato2
        '
        Me.mato2.BackColor = System.Drawing.Color.Aqua
        Me.mato2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato2.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato2.ForeColor = System.Drawing.Color.DarkMagenta
        Me.mato2.Location = New System.Drawing.Point(401, 43)
        Me.mato2.Name = "mato2"
        Me.mato2.Size = New System.Drawing.Size(60, 60)
        Me.mato2.TabIndex = 1
        Me.mato2.Text = "2"
        Me.mato2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato4
        '
        Me.mato4.BackColor = System.Drawing.Color.Aqua
        Me.mato4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato4.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato4.ForeColor = System.Drawing.Color.DarkMagenta
        Me.mato4.Location = New System.Drawing.Point(337, 107)
        Me.mato4.Name = "mato4"
        Me.mato4.Size = New System.Drawing.Size(60, 60)
        Me.mato4.TabIndex = 3
        Me.mato4.Text = "4"
        Me.mato4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato3
        '
        Me.mato3.BackColor = System.Drawing.Color.Lime
        Me.mato3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato3.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato3.ForeColor = System.Drawing.Color.DeepPink
        Me.mato3.Location = New System.Drawing.Point(465, 43)
        Me.mato3.Name = "mato3"
        Me.mato3.Size = New System.Drawing.Size(60, 60)
        Me.mato3.TabIndex = 2
        Me.mato3.Text = "3"
        Me.mato3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato6
        '
        Me.mato6.BackColor = System.Drawing.Color.Aqua
        Me.mato6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato6.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato6.ForeColor = System.Drawing.Color.DarkMagenta
        Me.mato6.Location = New System.Drawing.Point(465, 107)
        Me.mato6.Name = "mato6"
        Me.mato6.Size = New System.Drawing.Size(60, 60)
        Me.mato6.TabIndex = 5
        Me.mato6.Text = "6"
        Me.mato6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato5
        '
        Me.mato5.BackColor = System.Drawing.Color.Lime
        Me.mato5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato5.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato5.ForeColor = System.Drawing.Color.DeepPink
        Me.mato5.Location = New System.Drawing.Point(401, 107)
        Me.mato5.Name = "mato5"
        Me.mato5.Size = New System.Drawing.Size(60, 60)
        Me.mato5.TabIndex = 4
        Me.mato5.Text = "5"
        Me.mato5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato9
        '
        Me.mato9.BackColor = System.Drawing.Color.Lime
        Me.mato9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato9.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato9.ForeColor = System.Drawing.Color.DeepPink
        Me.mato9.Location = New System.Drawing.Point(465, 171)
        Me.mato9.Name = "mato9"
        Me.mato9.Size = New System.Drawing.Size(60, 60)
        Me.mato9.TabIndex = 8
        Me.mato9.Text = "9"
        Me.mato9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato8
        '
        Me.mato8.BackColor = System.Drawing.Color.Aqua
        Me.mato8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato8.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato8.ForeColor = System.Drawing.Color.DarkMagenta
        Me.mato8.Location = New System.Drawing.Point(401, 171)
        Me.mato8.Name = "mato8"
        Me.mato8.Size = New System.Drawing.Size(60, 60)
        Me.mato8.TabIndex = 7
        Me.mato8.Text = "8"
        Me.mato8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mato7
        '
        Me.mato7.BackColor = System.Drawing.Color.Lime
        Me.mato7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mato7.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mato7.ForeColor = System.Drawing.Color.DeepPink
        Me.mato7.Location = New System.Drawing.Point(337, 171)
        Me.mato7.Name = "mato7"
        Me.mato7.Size = New System.Drawing.Size(60, 60)
        Me.mato7.TabIndex = 6
        Me.mato7.Text = "7"
        Me.mato7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bo
        '
        Me.bo.BackColor = System.Drawing.Color.Transparent
        Me.bo.BackgroundImage = My.Resources.Resources.bo
        Me.bo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bo.Location = New System.Drawing.Point(429, 210)
        Me.bo.Name = "bo"
        Me.bo.Size = New System.Drawing.Size(10, 10)
        Me.bo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bo.TabIndex = 9
        Me.bo.TabStop = False
        Me.bo.Visible = False
        '
        'bat
        '
        Me.bat.BackColor = System.Drawing.Color.Transparent
        Me.bat.BackgroundImage = My.Resources.Resources.bat
        Me.bat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bat.Location = New System.Drawing.Point(296, 308)
        Me.bat.Name = "bat"
        Me.bat.Size = New System.Drawing.Size(155, 15)
        Me.bat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bat.TabIndex = 10
        Me.bat.TabStop = False
        Me.bat.Visible = False
        '
        'bat2
        '
        Me.bat2.BackColor = System.Drawing.Color.Transparent
        Me.bat2.BackgroundImage = My.Resources.Resources.bat3
        Me.bat2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bat2.Location = New System.Drawing.Point(290, 255)
        Me.bat2.Name = "bat2"
        Me.bat2.Size = New System.Drawing.Size(107, 79)
        Me.bat2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bat2.TabIndex = 11
        Me.bat2.TabStop = False
        Me.bat2.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'Timer3
        '
        Me.Timer3.Interval = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(693, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(693, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 500
        '
        'go
        '
        Me.go.AutoSize = True
        Me.go.BackColor = System.Drawing.Color.Fuchsia
        Me.go.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.go.Cursor = System.Windows.Forms.Cursors.Hand
        Me.go.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.go.ForeColor = System.Drawing.Color.Gold
        Me.go.Location = New System.Drawing.Point(404, 297)
        Me.go.Name = "go"
        Me.go.Size = New System.Drawing.Size(47, 26)
        Me.go.TabIndex = 14
        Me.go.Text = "GO"
        Me.go.Visible = False
        '
        're
        '
        Me.re.AutoSize = True
        Me.re.BackColor = System.Drawing.Color.Transparent
        Me.re.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.re.Cursor = System.Windows.Forms.Cursors.Hand
        Me.re.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.re.ForeColor = System.Drawing.Color.Cyan
        Me.re.Location = New System.Drawing.Point(736, 72)
        Me.re.Name = "re"
        Me.re.Size = New System.Drawing.Size(79, 23)
        Me.re.TabIndex = 15
        Me.re.Text = "RESET"
        '
        'Timer5
        '
        Me.Timer5.Interval = 500
        '
        'm1
        '
        Me.m1.Location = New System.Drawing.Point(800, 422)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(17, 18)
        Me.m1.TabIndex = 16
        Me.m1.Visible = False
        '
        'm2
        '
        Me.m2.Location = New System.Drawing.Point(800, 404)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(17, 18)
        Me.m2.TabIndex = 17
        Me.m2.Visible = False
        '
        'm3
        '
        Me.m3.Location = New System.Drawing.Point(800, 386)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(17, 18)
        Me.m3.TabIndex = 18
        Me.m3.Visible = False
        '
        'm4
        '
        Me.m4.Location = New System.Drawing.Point(800, 368)
        Me.m4.Name = "m4"
        Me.m4.Size = New System.Drawing.Size(17, 18)
        Me.m4.TabIndex = 19
        Me.m4.Visible = False
        '
        'm5
        '
        Me.m5.Location = New System.Drawing.Point(800, 350)
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(17, 18)
        Me.m5.TabIndex = 20
        Me.m5.Visible = False
        '
        'm6
        '
        Me.m6.Location = New System.Drawing.Point(800, 332)
        Me.m6.Name = "m6"
        Me.m6.Size = New System.Drawing.Size(17, 18)
        Me.m6.TabIndex = 21
        Me.m6.Visible = False
        '
        'm7
        '
        Me.m7.Location = New System.Drawing.Point(800, 314)
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(17, 18)
        Me.m7.TabIndex = 22
        Me.m7.Visible = False
        '
        'm8
        '
        Me.m8.Location = New System.Drawing.Point(800, 296)
        Me.m8.Name = "m8"
        Me.m8.Size = New System.Drawing.Size(17, 18)
        Me.m8.TabIndex = 23
        Me.m8.Visible = False
        '
        'm9
        '
        Me.m9.Location = New System.Drawing.Point(800, 278)
        Me.m9.Name = "m9"
        Me.m9.Size = New System.Drawing.Size(17, 18)
        Me.m9.TabIndex = 24
        Me.m9.Visible = False
        '
        'bo2
        '
        Me.bo2.BackColor = System.Drawing.Color.Transparent
        Me.bo2.BackgroundImage = My.Resources.Resources.bo
        Me.bo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bo2.Location = New System.Drawing.Point(728, 190)
        Me.bo2.Name = "bo2"
        Me.bo2.Size = New System.Drawing.Size(30, 30)
        Me.bo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bo2.TabIndex = 25
        Me.bo2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(764, 196)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 24)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "×"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Cyan
        Me.Label4.Location = New System.Drawing.Point(798, 193)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 24)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "12"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(631, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 12)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'ge
        '
        Me.ge.Interval = 500
        '
        'ge2
        '
        Me.ge2.Interval = 1800
        '
        'mt
        '
        Me.mt.BackColor = System.Drawing.Color.Transparent
        Me.mt.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mt.ForeColor = System.Drawing.Color.OrangeRed
        Me.mt.Location = New System.Drawing.Point(798, 153)
        Me.mt.Name = "mt"
        Me.mt.Size = New System.Drawing.Size(36, 24)
        Me.mt.TabIndex = 30
        Me.mt.Text = "0"
        Me.mt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mtt
        '
        Me.mtt.AutoSize = True
        Me.mtt.BackColor = System.Drawing.Color.Transparent
        Me.mtt.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mtt.ForeColor = System.Drawing.Color.OrangeRed
        Me.mtt.Location = New System.Drawing.Point(724, 153)
        Me.mtt.Name = "mtt"
        Me.mtt.Size = New System.Drawing.Size(60, 24)
        Me.mtt.TabIndex = 31
        Me.mtt.Text = "記録"
        Me.mtt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(732, 43)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(109, 21)
        Me.LinkLabel1.TabIndex = 32
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Homepage"
        '
        'p1
        '
        Me.p1.BackgroundImage = My.Resources.Resources._11
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Location = New System.Drawing.Point(718, 295)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(39, 36)
        Me.p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p1.TabIndex = 33
        Me.p1.TabStop = False
        Me.p1.Visible = False
        '
        'p2
        '
        Me.p2.BackgroundImage = My.Resources.Resources._2
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Location = New System.Drawing.Point(719, 340)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(39, 36)
        Me.p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p2.TabIndex = 34
        Me.p2.TabStop = False
        Me.p2.Visible = False
        '
        'p3
        '
        Me.p3.BackgroundImage = My.Resources.Resources._31
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Location = New System.Drawing.Point(718, 386)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(39, 36)
        Me.p3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p3.TabIndex = 35
        Me.p3.TabStop = False
        Me.p3.Visible = False
        '
        'p4
        '
        Me.p4.BackgroundImage = My.Resources.Resources._41
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Location = New System.Drawing.Point(719, 428)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(39, 36)
        Me.p4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p4.TabIndex = 36
        Me.p4.TabStop = False
        Me.p4.Visible = False
        '
        'se
        '
        Me.se.AutoSize = True
        Me.se.BackColor = System.Drawing.Color.Transparent
        Me.se.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.se.Cursor = System.Windows.Forms.Cursors.Hand
        Me.se.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.se.ForeColor = System.Drawing.Color.RoyalBlue
        Me.se.Location = New System.Drawing.Point(695, 107)
        Me.se.Name = "se"
        Me.se.Size = New System.Drawing.Size(145, 23)
        Me.se.TabIndex = 37
        Me.se.Text = "Second stage"
        Me.se.Visible = False
        '
        'keka
        '
        Me.keka.BackColor = System.Drawing.Color.Transparent
        Me.keka.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keka.ForeColor = System.Drawing.Color.Lime
        Me.keka.Location = New System.Drawing.Point(161, 231)
        Me.keka.Name = "keka"
        Me.keka.Size = New System.Drawing.Size(547, 64)
        Me.keka.TabIndex = 38
        Me.keka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keka.Visible = False
        '
        'edt
        '
        Me.edt.Interval = 4000
        '
        'p10
        '
        Me.p10.BackgroundImage = My.Resources.Resources.bo3
        Me.p10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p10.Location = New System.Drawing.Point(615, 525)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(39, 36)
        Me.p10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p10.TabIndex = 39
        Me.p10.TabStop = False
        Me.p10.Visible = False
        '
        'mask
        '
        Me.mask.BackColor = System.Drawing.Color.Transparent
        Me.mask.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mask.ForeColor = System.Drawing.Color.Lime
        Me.mask.Location = New System.Drawing.Point(398, 294)
        Me.mask.Name = "mask"
        Me.mask.Size = New System.Drawing.Size(58, 36)
        Me.mask.TabIndex = 40
        Me.mask.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.mask.Visible = False
        '
        'tenmetu
        '
        Me.tenmetu.Interval = 500
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(777, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 12)
        Me.Label5.TabIndex = 41
        Me.Label5.Visible = False
        '
        'p5
        '
        Me.p5.BackgroundImage = My.Resources.Resources._6
        Me.p5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p5.Location = New System.Drawing.Point(719, 487)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(39, 36)
        Me.p5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p5.TabIndex = 42
        Me.p5.TabStop = False
        Me.p5.Visible = False
        '
        'p6
        '
        Me.p6.BackgroundImage = My.Resources.Resources._5
        Me.p6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p6.Location = New System.Drawing.Point(778, 487)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(39, 36)
        Me.p6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p6.TabIndex = 43
        Me.p6.TabStop = False
        Me.p6.Visible = False
        '
        'setu
        '
        Me.setu.BackColor = System.Drawing.Color.LightSkyBlue
        Me.setu.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setu.ForeColor = System.Drawing.Color.Navy
        Me.setu.Location = New System.Drawing.Point(123, 43)
        Me.setu.Name = "setu"
        Me.setu.Size = New System.Drawing.Size(597, 200)
        Me.setu.TabIndex = 44
        Me.setu.Text = """GO""を押して投球したボールをタイミングよくクリックして、１～９番" & _
            "の的を狙ってください。１２球で当てた的の数が記録です。ボールはその都度スピードが変" & _
            "化します。クリックしたボールの位置で、打球方向が決まります。ステージは第二ステー" & _
            "ジまであり、全ステージクリアでエンドです。（２、３，４枚抜き可能）"
        Me.setu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'setuok
        '
        Me.setuok.AutoSize = True
        Me.setuok.BackColor = System.Drawing.Color.LawnGreen
        Me.setuok.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.setuok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.setuok.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setuok.ForeColor = System.Drawing.Color.Fuchsia
        Me.setuok.Location = New System.Drawing.Point(545, 200)
        Me.setuok.Name = "setuok"
        Me.setuok.Size = New System.Drawing.Size(47, 23)
        Me.setuok.TabIndex = 45
        Me.setuok.Text = "ＯＫ"
        '
        'oyo
        '
        Me.oyo.AutoSize = True
        Me.oyo.BackColor = System.Drawing.Color.Transparent
        Me.oyo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.oyo.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.oyo.ForeColor = System.Drawing.Color.Chartreuse
        Me.oyo.Location = New System.Drawing.Point(12, 9)
        Me.oyo.Name = "oyo"
        Me.oyo.Size = New System.Drawing.Size(133, 21)
        Me.oyo.TabIndex = 46
        Me.oyo.Text = "お読みください"
        '
        'strike
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(843, 573)
        Me.Controls.Add(Me.oyo)
        Me.Controls.Add(Me.setuok)
        Me.Controls.Add(Me.setu)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.mask)
        Me.Controls.Add(Me.p10)
        Me.Controls.Add(Me.keka)
        Me.Controls.Add(Me.se)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.bat)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.mtt)
        Me.Controls.Add(Me.mt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.bo2)
        Me.Controls.Add(Me.m9)
        Me.Controls.Add(Me.m8)
        Me.Controls.Add(Me.m7)
        Me.Controls.Add(Me.m6)
        Me.Controls.Add(Me.m5)
        Me.Controls.Add(Me.m4)
        Me.Controls.Add(Me.m3)
        Me.Controls.Add(Me.m2)
        Me.Controls.Add(Me.m1)
        Me.Controls.Add(Me.re)
        Me.Controls.Add(Me.go)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bat2)
        Me.Controls.Add(Me.bo)
        Me.Controls.Add(Me.mato9)
        Me.Controls.Add(Me.mato8)
        Me.Controls.Add(Me.mato7)
        Me.Controls.Add(Me.mato6)
        Me.Controls.Add(Me.mato5)
        Me.Controls.Add(Me.mato4)
        Me.Controls.Add(Me.mato3)
        Me.Controls.Add(Me.mato2)
        Me.Controls.Add(Me.mato1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "strike"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.bo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bat2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mato1 As System.Windows.Forms.Label
    Friend WithEvents mato2 As System.Windows.Forms.Label
    Friend WithEvents mato4 As System.Windows.Forms.Label
    Friend WithEvents mato3 As System.Windows.Forms.Label
    Friend WithEvents mato6 As System.Windows.Forms.Label
    Friend WithEvents mato5 As System.Windows.Forms.Label
    Friend WithEvents mato9 As System.Windows.Forms.Label
    Friend WithEvents mato8 As System.Windows.Forms.Label
    Friend WithEvents mato7 As System.Windows.Forms.Label
    Friend WithEvents bo As System.Windows.Forms.PictureBox
    Friend WithEvents bat As System.Windows.Forms.PictureBox
    Friend WithEvents bat2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents go As System.Windows.Forms.Label
    Friend WithEvents re As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents m1 As System.Windows.Forms.Label
    Friend WithEvents m2 As System.Windows.Forms.Label
    Friend WithEvents m3 As System.Windows.Forms.Label
    Friend WithEvents m4 As System.Windows.Forms.Label
    Friend WithEvents m5 As System.Windows.Forms.Label
    Friend WithEvents m6 As System.Windows.Forms.Label
    Friend WithEvents m7 As System.Windows.Forms.Label
    Friend WithEvents m8 As System.Windows.Forms.Label
    Friend WithEvents m9 As System.Windows.Forms.Label
    Friend WithEvents bo2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ge As System.Windows.Forms.Timer
    Friend WithEvents ge2 As System.Windows.Forms.Timer
    Friend WithEvents mt As System.Windows.Forms.Label
    Friend WithEvents mtt As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents p4 As System.Windows.Forms.PictureBox
    Friend WithEvents se As System.Windows.Forms.Label
    Friend WithEvents keka As System.Windows.Forms.Label
    Friend WithEvents edt As System.Windows.Forms.Timer
    Friend WithEvents p10 As System.Windows.Forms.PictureBox
    Friend WithEvents mask As System.Windows.Forms.Label
    Friend WithEvents tenmetu As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents p5 As System.Windows.Forms.PictureBox
    Friend WithEvents p6 As System.Windows.Forms.PictureBox
    Friend WithEvents setu As System.Windows.Forms.Label
    Friend WithEvents setuok As System.Windows.Forms.Label
    Friend WithEvents oyo As System.Windows.Forms.Label

End Class
