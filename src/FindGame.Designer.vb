<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FindGame
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FindGame))
        Me.FindLbl = New Windows.Forms.Label()
        Me.lblStatus = New Windows.Forms.Label()
        Me.PictureBox30 = New Windows.Forms.PictureBox()
        Me.PictureBox31 = New Windows.Forms.PictureBox()
        Me.PictureBox32 = New Windows.Forms.PictureBox()
        Me.PictureBox33 = New Windows.Forms.PictureBox()
        Me.PictureBox34 = New Windows.Forms.PictureBox()
        Me.PictureBox35 = New Windows.Forms.PictureBox()
        Me.PictureBox36 = New Windows.Forms.PictureBox()
        Me.PictureBox37 = New Windows.Forms.PictureBox()
        Me.PictureBox38 = New Windows.Forms.PictureBox()
        Me.PictureBox39 = New Windows.Forms.PictureBox()
        Me.PictureBox40 = New Windows.Forms.PictureBox()
        Me.PictureBox41 = New Windows.Forms.PictureBox()
        Me.PictureBox42 = New Windows.Forms.PictureBox()
        Me.PictureBox43 = New Windows.Forms.PictureBox()
        Me.PictureBox23 = New Windows.Forms.PictureBox()
        Me.PictureBox24 = New Windows.Forms.PictureBox()
        Me.PictureBox25 = New Windows.Forms.PictureBox()
        Me.PictureBox26 = New Windows.Forms.PictureBox()
        Me.PictureBox27 = New Windows.Forms.PictureBox()
        Me.PictureBox28 = New Windows.Forms.PictureBox()
        Me.PictureBox29 = New Windows.Forms.PictureBox()
        Me.PictureBox16 = New Windows.Forms.PictureBox()
        Me.PictureBox17 = New Windows.Forms.PictureBox()
        Me.PictureBox18 = New Windows.Forms.PictureBox()
        Me.PictureBox19 = New Windows.Forms.PictureBox()
        Me.PictureBox20 = New Windows.Forms.PictureBox()
        Me.PictureBox21 = New Windows.Forms.PictureBox()
        Me.PictureBox22 = New Windows.Forms.PictureBox()
        Me.PictureBox9 = New Windows.Forms.PictureBox()
        Me.PictureBox10 = New Windows.Forms.PictureBox()
        Me.PictureBox11 = New Windows.Forms.PictureBox()
        Me.PictureBox12 = New Windows.Forms.PictureBox()
        Me.PictureBox13 = New Windows.Forms.PictureBox()
        Me.PictureBox14 = New Windows.Forms.PictureBox()
        Me.PictureBox15 = New Windows.Forms.PictureBox()
        Me.PictureBox8 = New Windows.Forms.PictureBox()
        Me.PictureBox7 = New Windows.Forms.PictureBox()
        Me.PictureBox6 = New Windows.Forms.PictureBox()
        Me.PictureBox5 = New Windows.Forms.PictureBox()
        Me.PictureBox4 = New Windows.Forms.PictureBox()
        Me.PictureBox3 = New Windows.Forms.PictureBox()
        Me.PictureBox2 = New Windows.Forms.PictureBox()
        Me.PictureBox1 = New Windows.Forms.PictureBox()
        Me.PictureBox44 = New Windows.Forms.PictureBox()
        Me.PictureBox45 = New Windows.Forms.PictureBox()
        Me.PictureBox46 = New Windows.Forms.PictureBox()
        Me.PictureBox47 = New Windows.Forms.PictureBox()
        Me.PictureBox48 = New Windows.Forms.PictureBox()
        Me.PictureBox49 = New Windows.Forms.PictureBox()
        Me.PictureBox50 = New Windows.Forms.PictureBox()
        Me.TimerFindClock = New Windows.Forms.Timer(Me.components)
        Me.lblScore = New Windows.Forms.Label()
        Me.Timer2 = New Windows.Forms.Timer(Me.components)
        Me.HighScore = New Windows.Forms.Label()
        Me.Flash = New Windows.Forms.Timer(Me.components)
        Me.Flash2 = New Windows.Forms.Timer(Me.components)
        Me.ScoreBox = New Windows.Forms.PictureBox()
        Me.HighScoreBox = New Windows.Forms.PictureBox()
        Me.btnNextRound = New Windows.Forms.PictureBox()
        Me.PictureBox51 = New Windows.Forms.PictureBox()
        CType(Me.PictureBox30, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScoreBox, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HighScoreBox, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNextRound, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FindLbl
        '
        Me.FindLbl.AutoSize = True
        Me.FindLbl.BackColor = System.Drawing.Color.Transparent
        Me.FindLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindLbl.ForeColor = System.Drawing.Color.White
        Me.FindLbl.Location = New System.Drawing.Point(50, 59)
        Me.FindLbl.Name = "FindLbl"
        Me.FindLbl.Size = New System.Drawing.Size(36, 13)
        Me.FindLbl.TabIndex = 43
        Me.FindLbl.Text = "FIND"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(242, 39)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(97, 13)
        Me.lblStatus.TabIndex = 45
        Me.lblStatus.Text = "PLACEHOLDER"
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = CType(resources.GetObject("PictureBox30.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox30.Location = New System.Drawing.Point(388, 286)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox30.TabIndex = 42
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImage = CType(resources.GetObject("PictureBox31.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox31.Location = New System.Drawing.Point(350, 286)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox31.TabIndex = 41
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = CType(resources.GetObject("PictureBox32.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox32.Location = New System.Drawing.Point(312, 286)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox32.TabIndex = 40
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImage = CType(resources.GetObject("PictureBox33.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Location = New System.Drawing.Point(274, 286)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox33.TabIndex = 39
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImage = CType(resources.GetObject("PictureBox34.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox34.Location = New System.Drawing.Point(236, 286)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox34.TabIndex = 38
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImage = CType(resources.GetObject("PictureBox35.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox35.Location = New System.Drawing.Point(198, 286)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox35.TabIndex = 37
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = CType(resources.GetObject("PictureBox36.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox36.Location = New System.Drawing.Point(160, 286)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox36.TabIndex = 36
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackgroundImage = CType(resources.GetObject("PictureBox37.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox37.Location = New System.Drawing.Point(388, 248)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox37.TabIndex = 35
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackgroundImage = CType(resources.GetObject("PictureBox38.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox38.Location = New System.Drawing.Point(350, 248)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox38.TabIndex = 34
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackgroundImage = CType(resources.GetObject("PictureBox39.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox39.Location = New System.Drawing.Point(312, 248)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox39.TabIndex = 33
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackgroundImage = CType(resources.GetObject("PictureBox40.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox40.Location = New System.Drawing.Point(274, 248)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox40.TabIndex = 32
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackgroundImage = CType(resources.GetObject("PictureBox41.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox41.Location = New System.Drawing.Point(236, 248)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox41.TabIndex = 31
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackgroundImage = CType(resources.GetObject("PictureBox42.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox42.Location = New System.Drawing.Point(198, 248)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox42.TabIndex = 30
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackgroundImage = CType(resources.GetObject("PictureBox43.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox43.Location = New System.Drawing.Point(160, 248)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox43.TabIndex = 29
        Me.PictureBox43.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Location = New System.Drawing.Point(388, 210)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox23.TabIndex = 28
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = CType(resources.GetObject("PictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Location = New System.Drawing.Point(350, 210)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox24.TabIndex = 27
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox25.Location = New System.Drawing.Point(312, 210)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox25.TabIndex = 26
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox26.Location = New System.Drawing.Point(274, 210)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox26.TabIndex = 25
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox27.Location = New System.Drawing.Point(236, 210)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox27.TabIndex = 24
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Location = New System.Drawing.Point(198, 210)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox28.TabIndex = 23
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = CType(resources.GetObject("PictureBox29.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox29.Location = New System.Drawing.Point(160, 210)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox29.TabIndex = 22
        Me.PictureBox29.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Location = New System.Drawing.Point(388, 172)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox16.TabIndex = 21
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Location = New System.Drawing.Point(350, 172)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox17.TabIndex = 20
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Location = New System.Drawing.Point(312, 172)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox18.TabIndex = 19
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Location = New System.Drawing.Point(274, 172)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox19.TabIndex = 18
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Location = New System.Drawing.Point(236, 172)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox20.TabIndex = 17
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = CType(resources.GetObject("PictureBox21.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Location = New System.Drawing.Point(198, 172)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox21.TabIndex = 16
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = CType(resources.GetObject("PictureBox22.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Location = New System.Drawing.Point(160, 172)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox22.TabIndex = 15
        Me.PictureBox22.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Location = New System.Drawing.Point(388, 134)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.TabIndex = 14
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Location = New System.Drawing.Point(350, 134)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.TabIndex = 13
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Location = New System.Drawing.Point(312, 134)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.TabIndex = 12
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Location = New System.Drawing.Point(274, 134)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Location = New System.Drawing.Point(236, 134)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox13.TabIndex = 10
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Location = New System.Drawing.Point(198, 134)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox14.TabIndex = 9
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Location = New System.Drawing.Point(160, 134)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox15.TabIndex = 8
        Me.PictureBox15.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Location = New System.Drawing.Point(388, 96)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Location = New System.Drawing.Point(350, 96)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(312, 96)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(274, 96)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(236, 96)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(198, 96)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(160, 96)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox1.Location = New System.Drawing.Point(12, 58)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackgroundImage = CType(resources.GetObject("PictureBox44.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox44.Location = New System.Drawing.Point(198, 58)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox44.TabIndex = 46
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackgroundImage = CType(resources.GetObject("PictureBox45.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox45.Location = New System.Drawing.Point(274, 58)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox45.TabIndex = 47
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImage = CType(resources.GetObject("PictureBox46.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox46.Location = New System.Drawing.Point(345, 58)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox46.TabIndex = 48
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImage = CType(resources.GetObject("PictureBox47.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox47.Location = New System.Drawing.Point(312, 324)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox47.TabIndex = 49
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImage = CType(resources.GetObject("PictureBox48.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox48.Location = New System.Drawing.Point(236, 324)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox48.TabIndex = 50
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImage = CType(resources.GetObject("PictureBox49.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox49.Location = New System.Drawing.Point(159, 324)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox49.TabIndex = 51
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackgroundImage = CType(resources.GetObject("PictureBox50.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox50.Location = New System.Drawing.Point(388, 324)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox50.TabIndex = 52
        Me.PictureBox50.TabStop = False
        '
        'TimerFindClock
        '
        Me.TimerFindClock.Interval = 500
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.BackColor = System.Drawing.Color.Transparent
        Me.lblScore.ForeColor = System.Drawing.Color.White
        Me.lblScore.Location = New System.Drawing.Point(14, 134)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(13, 13)
        Me.lblScore.TabIndex = 53
        Me.lblScore.Text = "0"
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'HighScore
        '
        Me.HighScore.AutoSize = True
        Me.HighScore.BackColor = System.Drawing.Color.Transparent
        Me.HighScore.ForeColor = System.Drawing.Color.White
        Me.HighScore.Location = New System.Drawing.Point(13, 174)
        Me.HighScore.Name = "HighScore"
        Me.HighScore.Size = New System.Drawing.Size(13, 13)
        Me.HighScore.TabIndex = 56
        Me.HighScore.Text = "0"
        '
        'Flash
        '
        Me.Flash.Enabled = True
        Me.Flash.Interval = 1200
        '
        'Flash2
        '
        Me.Flash2.Enabled = True
        Me.Flash2.Interval = 2000
        '
        'ScoreBox
        '
        Me.ScoreBox.BackColor = System.Drawing.Color.Transparent
        Me.ScoreBox.Image = My.Resources.Resources.SCORE2
        Me.ScoreBox.Location = New System.Drawing.Point(12, 109)
        Me.ScoreBox.Name = "ScoreBox"
        Me.ScoreBox.Size = New System.Drawing.Size(107, 22)
        Me.ScoreBox.TabIndex = 57
        Me.ScoreBox.TabStop = False
        '
        'HighScoreBox
        '
        Me.HighScoreBox.BackColor = System.Drawing.Color.Transparent
        Me.HighScoreBox.Image = My.Resources.Resources.HIGHSCORE
        Me.HighScoreBox.Location = New System.Drawing.Point(12, 150)
        Me.HighScoreBox.Name = "HighScoreBox"
        Me.HighScoreBox.Size = New System.Drawing.Size(107, 22)
        Me.HighScoreBox.TabIndex = 58
        Me.HighScoreBox.TabStop = False
        '
        'btnNextRound
        '
        Me.btnNextRound.BackColor = System.Drawing.Color.Transparent
        Me.btnNextRound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNextRound.Image = My.Resources.Resources.SKIP
        Me.btnNextRound.Location = New System.Drawing.Point(279, -3)
        Me.btnNextRound.Name = "btnNextRound"
        Me.btnNextRound.Size = New System.Drawing.Size(172, 35)
        Me.btnNextRound.SizeMode = Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btnNextRound.TabIndex = 59
        Me.btnNextRound.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox51.Image = My.Resources.Resources.cursor
        Me.PictureBox51.Location = New System.Drawing.Point(118, 36)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(13, 27)
        Me.PictureBox51.TabIndex = 60
        Me.PictureBox51.TabStop = False
        '
        'FindGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BOARDTEMP
        Me.ClientSize = New System.Drawing.Size(452, 386)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.btnNextRound)
        Me.Controls.Add(Me.HighScoreBox)
        Me.Controls.Add(Me.ScoreBox)
        Me.Controls.Add(Me.HighScore)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.FindLbl)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(460, 420)
        Me.MinimumSize = New System.Drawing.Size(460, 420)
        Me.Name = "FindGame"
        Me.Text = "BlobBUDDY's Find the Icon!"
        CType(Me.PictureBox30, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScoreBox, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HighScoreBox, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNextRound, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As Windows.Forms.PictureBox
    Friend WithEvents FindLbl As Windows.Forms.Label
    Friend WithEvents lblStatus As Windows.Forms.Label
    Friend WithEvents PictureBox44 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As Windows.Forms.PictureBox
    Friend WithEvents TimerFindClock As Windows.Forms.Timer
    Friend WithEvents lblScore As Windows.Forms.Label
    Friend WithEvents Timer2 As Windows.Forms.Timer
    Friend WithEvents HighScore As Windows.Forms.Label
    Friend WithEvents Flash As Windows.Forms.Timer
    Friend WithEvents Flash2 As Windows.Forms.Timer
    Friend WithEvents ScoreBox As Windows.Forms.PictureBox
    Friend WithEvents HighScoreBox As Windows.Forms.PictureBox
    Friend WithEvents btnNextRound As Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As Windows.Forms.PictureBox
End Class
