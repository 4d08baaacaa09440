<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class streamer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(streamer))
        Me.lstRadioJazz = New System.Windows.Forms.ListBox
        Me.tmr1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSpot = New System.Windows.Forms.Timer(Me.components)
        Me.notifyicon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tabsTV = New System.Windows.Forms.TabControl
        Me.tabTValgemeen = New System.Windows.Forms.TabPage
        Me.lstTValgemeen = New System.Windows.Forms.ListBox
        Me.tabTVmuziek = New System.Windows.Forms.TabPage
        Me.lstTVmuziek = New System.Windows.Forms.ListBox
        Me.tabTVnieuws = New System.Windows.Forms.TabPage
        Me.lstTVnieuws = New System.Windows.Forms.ListBox
        Me.tabTVsport = New System.Windows.Forms.TabPage
        Me.lstTVsport = New System.Windows.Forms.ListBox
        Me.tabTVfilm = New System.Windows.Forms.TabPage
        Me.lstTVfilm = New System.Windows.Forms.ListBox
        Me.tabTVreality = New System.Windows.Forms.TabPage
        Me.lstTVreality = New System.Windows.Forms.ListBox
        Me.tabTVentertainment = New System.Windows.Forms.TabPage
        Me.lstTVentertainment = New System.Windows.Forms.ListBox
        Me.tabTVkids = New System.Windows.Forms.TabPage
        Me.lstTVkids = New System.Windows.Forms.ListBox
        Me.barVolume = New System.Windows.Forms.ProgressBar
        Me.pnlAudio = New System.Windows.Forms.Panel
        Me.player = New AxWMPLib.AxWindowsMediaPlayer
        Me.lblPlaying = New System.Windows.Forms.Label
        Me.btnPlay = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnFullscreen = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnVolumeDown = New System.Windows.Forms.Button
        Me.btnVolumeUp = New System.Windows.Forms.Button
        Me.lblPlaynow = New System.Windows.Forms.Label
        Me.panelAudio = New System.Windows.Forms.Panel
        Me.tabsRadio = New System.Windows.Forms.TabControl
        Me.tabRadioPop = New System.Windows.Forms.TabPage
        Me.lstRadioPop = New System.Windows.Forms.ListBox
        Me.tabRadioDance = New System.Windows.Forms.TabPage
        Me.lstRadioDance = New System.Windows.Forms.ListBox
        Me.tabRadioActueel = New System.Windows.Forms.TabPage
        Me.lstRadioActueel = New System.Windows.Forms.ListBox
        Me.tabRadioKlasiek = New System.Windows.Forms.TabPage
        Me.lstRadioKlasiek = New System.Windows.Forms.ListBox
        Me.tabRadioRB = New System.Windows.Forms.TabPage
        Me.lstRadioRB = New System.Windows.Forms.ListBox
        Me.tabRadioRock = New System.Windows.Forms.TabPage
        Me.lstRadioRock = New System.Windows.Forms.ListBox
        Me.tabRadioHardcore = New System.Windows.Forms.TabPage
        Me.lstRadioHardcore = New System.Windows.Forms.ListBox
        Me.tabRadioNederlands = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lstRadioNederlands = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.toolbar = New System.Windows.Forms.ToolStrip
        Me.toolbarRadio = New System.Windows.Forms.ToolStripButton
        Me.toolbarTV = New System.Windows.Forms.ToolStripButton
        Me.toolbarChatbox = New System.Windows.Forms.ToolStripButton
        Me.toolbarInfo = New System.Windows.Forms.ToolStripButton
        Me.lblPlaynowLink = New System.Windows.Forms.Label
        Me.tmrPlayerStatus = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPlayerStatus2 = New System.Windows.Forms.Timer(Me.components)
        Dim tabRadioJazz As System.Windows.Forms.TabPage = New System.Windows.Forms.TabPage
        tabRadioJazz.SuspendLayout()
        Me.tabsTV.SuspendLayout()
        Me.tabTValgemeen.SuspendLayout()
        Me.tabTVmuziek.SuspendLayout()
        Me.tabTVnieuws.SuspendLayout()
        Me.tabTVsport.SuspendLayout()
        Me.tabTVfilm.SuspendLayout()
        Me.tabTVreality.SuspendLayout()
        Me.tabTVentertainment.SuspendLayout()
        Me.tabTVkids.SuspendLayout()
        Me.pnlAudio.SuspendLayout()
        CType(Me.player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabsRadio.SuspendLayout()
        Me.tabRadioPop.SuspendLayout()
        Me.tabRadioDance.SuspendLayout()
        Me.tabRadioActueel.SuspendLayout()
        Me.tabRadioKlasiek.SuspendLayout()
        Me.tabRadioRB.SuspendLayout()
        Me.tabRadioRock.SuspendLayout()
        Me.tabRadioHardcore.SuspendLayout()
        Me.tabRadioNederlands.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.toolbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabRadioJazz
        '
        tabRadioJazz.Controls.Add(Me.lstRadioJazz)
        tabRadioJazz.Location = New System.Drawing.Point(4, 25)
        tabRadioJazz.Name = "tabRadioJazz"
        tabRadioJazz.Size = New System.Drawing.Size(584, 136)
        tabRadioJazz.TabIndex = 3
        tabRadioJazz.Text = "Jazz"
        tabRadioJazz.UseVisualStyleBackColor = True
        '
        'lstRadioJazz
        '
        Me.lstRadioJazz.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioJazz.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioJazz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioJazz.ForeColor = System.Drawing.Color.White
        Me.lstRadioJazz.FormattingEnabled = True
        Me.lstRadioJazz.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioJazz.Name = "lstRadioJazz"
        Me.lstRadioJazz.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioJazz.Sorted = True
        Me.lstRadioJazz.TabIndex = 2
        '
        'tmr1
        '
        Me.tmr1.Enabled = True
        Me.tmr1.Interval = 120000
        '
        'tmrSpot
        '
        Me.tmrSpot.Enabled = True
        Me.tmrSpot.Interval = 10000
        '
        'notifyicon
        '
        Me.notifyicon.BalloonTipText = "Streamer is geminimaliseerd maar blijft aktief."
        Me.notifyicon.BalloonTipTitle = "VALDEBEX Streamer"
        Me.notifyicon.Icon = CType(resources.GetObject("notifyicon.Icon"), System.Drawing.Icon)
        Me.notifyicon.Text = "VALDEBEX Streamer 1.0"
        '
        'tabsTV
        '
        Me.tabsTV.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tabsTV.Controls.Add(Me.tabTValgemeen)
        Me.tabsTV.Controls.Add(Me.tabTVmuziek)
        Me.tabsTV.Controls.Add(Me.tabTVnieuws)
        Me.tabsTV.Controls.Add(Me.tabTVsport)
        Me.tabsTV.Controls.Add(Me.tabTVfilm)
        Me.tabsTV.Controls.Add(Me.tabTVreality)
        Me.tabsTV.Controls.Add(Me.tabTVentertainment)
        Me.tabsTV.Controls.Add(Me.tabTVkids)
        Me.tabsTV.Location = New System.Drawing.Point(304, 78)
        Me.tabsTV.Name = "tabsTV"
        Me.tabsTV.SelectedIndex = 0
        Me.tabsTV.Size = New System.Drawing.Size(592, 165)
        Me.tabsTV.TabIndex = 16
        Me.tabsTV.Visible = False
        '
        'tabTValgemeen
        '
        Me.tabTValgemeen.BackColor = System.Drawing.Color.Transparent
        Me.tabTValgemeen.Controls.Add(Me.lstTValgemeen)
        Me.tabTValgemeen.Location = New System.Drawing.Point(4, 25)
        Me.tabTValgemeen.Name = "tabTValgemeen"
        Me.tabTValgemeen.Size = New System.Drawing.Size(584, 136)
        Me.tabTValgemeen.TabIndex = 8
        Me.tabTValgemeen.Text = "Algemeen"
        Me.tabTValgemeen.UseVisualStyleBackColor = True
        '
        'lstTValgemeen
        '
        Me.lstTValgemeen.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTValgemeen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTValgemeen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTValgemeen.ForeColor = System.Drawing.Color.White
        Me.lstTValgemeen.FormattingEnabled = True
        Me.lstTValgemeen.Location = New System.Drawing.Point(0, 0)
        Me.lstTValgemeen.Margin = New System.Windows.Forms.Padding(10)
        Me.lstTValgemeen.Name = "lstTValgemeen"
        Me.lstTValgemeen.Size = New System.Drawing.Size(585, 130)
        Me.lstTValgemeen.Sorted = True
        Me.lstTValgemeen.TabIndex = 1
        '
        'tabTVmuziek
        '
        Me.tabTVmuziek.BackColor = System.Drawing.Color.Transparent
        Me.tabTVmuziek.Controls.Add(Me.lstTVmuziek)
        Me.tabTVmuziek.Location = New System.Drawing.Point(4, 25)
        Me.tabTVmuziek.Name = "tabTVmuziek"
        Me.tabTVmuziek.Size = New System.Drawing.Size(584, 136)
        Me.tabTVmuziek.TabIndex = 7
        Me.tabTVmuziek.Text = "Muziek"
        Me.tabTVmuziek.UseVisualStyleBackColor = True
        '
        'lstTVmuziek
        '
        Me.lstTVmuziek.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTVmuziek.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTVmuziek.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTVmuziek.ForeColor = System.Drawing.Color.White
        Me.lstTVmuziek.FormattingEnabled = True
        Me.lstTVmuziek.Location = New System.Drawing.Point(0, 0)
        Me.lstTVmuziek.Name = "lstTVmuziek"
        Me.lstTVmuziek.Size = New System.Drawing.Size(585, 130)
        Me.lstTVmuziek.Sorted = True
        Me.lstTVmuziek.TabIndex = 2
        '
        'tabTVnieuws
        '
        Me.tabTVnieuws.BackColor = System.Drawing.Color.Transparent
        Me.tabTVnieuws.Controls.Add(Me.lstTVnieuws)
        Me.tabTVnieuws.Location = New System.Drawing.Point(4, 25)
        Me.tabTVnieuws.Name = "tabTVnieuws"
        Me.tabTVnieuws.Size = New System.Drawing.Size(584, 136)
        Me.tabTVnieuws.TabIndex = 3
        Me.tabTVnieuws.Text = "Nieuws"
        Me.tabTVnieuws.UseVisualStyleBackColor = True
        '
        'lstTVnieuws
        '
        Me.lstTVnieuws.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTVnieuws.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTVnieuws.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTVnieuws.ForeColor = System.Drawing.Color.White
        Me.lstTVnieuws.FormattingEnabled = True
        Me.lstTVnieuws.Location = New System.Drawing.Point(0, 0)
        Me.lstTVnieuws.Name = "lstTVnieuws"
        Me.lstTVnieuws.Size = New System.Drawing.Size(585, 130)
        Me.lstTVnieuws.Sorted = True
        Me.lstTVnieuws.TabIndex = 2
        '
        'tabTVsport
        '
        Me.tabTVsport.BackColor = System.Drawing.Color.Transparent
        Me.tabTVsport.Controls.Add(Me.lstTVsport)
        Me.tabTVsport.Location = New System.Drawing.Point(4, 25)
        Me.tabTVsport.Name = "tabTVsport"
        Me.tabTVsport.Size = New System.Drawing.Size(584, 136)
        Me.tabTVsport.TabIndex = 4
        Me.tabTVsport.Text = "Sport"
        Me.tabTVsport.UseVisualStyleBackColor = True
        '
        'lstTVsport
        '
        Me.lstTVsport.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTVsport.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTVsport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTVsport.ForeColor = System.Drawing.Color.White
        Me.lstTVsport.FormattingEnabled = True
        Me.lstTVsport.Location = New System.Drawing.Point(0, 0)
        Me.lstTVsport.Name = "lstTVsport"
        Me.lstTVsport.Size = New System.Drawing.Size(585, 130)
        Me.lstTVsport.Sorted = True
        Me.lstTVsport.TabIndex = 2
        '
        'tabTVfilm
        '
        Me.tabTVfilm.BackColor = System.Drawing.Color.Transparent
        Me.tabTVfilm.Controls.Add(Me.lstTVfilm)
        Me.tabTVfilm.Location = New System.Drawing.Point(4, 25)
        Me.tabTVfilm.Name = "tabTVfilm"
        Me.tabTVfilm.Size = New System.Drawing.Size(584, 136)
        Me.tabTVfilm.TabIndex = 5
        Me.tabTVfilm.Text = "Film"
        Me.tabTVfilm.UseVisualStyleBackColor = True
        '
        'lstTVfilm
        '
        Me.lstTVfilm.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTVfilm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTVfilm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTVfilm.ForeColor = System.Drawing.Color.White
        Me.lstTVfilm.FormattingEnabled = True
        Me.lstTVfilm.Location = New System.Drawing.Point(0, 0)
        Me.lstTVfilm.Name = "lstTVfilm"
        Me.lstTVfilm.Size = New System.Drawing.Size(585, 130)
        Me.lstTVfilm.Sorted = True
        Me.lstTVfilm.TabIndex = 2
        '
        'tabTVreality
        '
        Me.tabTVreality.BackColor = System.Drawing.Color.Transparent
        Me.tabTVreality.Controls.Add(Me.lstTVreality)
        Me.tabTVreality.Location = New System.Drawing.Point(4, 25)
        Me.tabTVreality.Name = "tabTVreality"
        Me.tabTVreality.Size = New System.Drawing.Size(584, 136)
        Me.tabTVreality.TabIndex = 6
        Me.tabTVreality.Text = "Reality"
        Me.tabTVreality.UseVisualStyleBackColor = True
        '
        'lstTVreality
        '
        Me.lstTVreality.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTVreality.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTVreality.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTVreality.ForeColor = System.Drawing.Color.White
        Me.lstTVreality.FormattingEnabled = True
        Me.lstTVreality.Location = New System.Drawing.Point(0, 0)
        Me.lstTVreality.Name = "lstTVreality"
        Me.lstTVreality.Size = New System.Drawing.Size(585, 130)
        Me.lstTVreality.Sorted = True
        Me.lstTVreality.TabIndex = 2
        '
        'tabTVentertainment
        '
        Me.tabTVentertainment.BackColor = System.Drawing.Color.Transparent
        Me.tabTVentertainment.Controls.Add(Me.lstTVentertainment)
        Me.tabTVentertainment.Location = New System.Drawing.Point(4, 25)
        Me.tabTVentertainment.Name = "tabTVentertainment"
        Me.tabTVentertainment.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTVentertainment.Size = New System.Drawing.Size(584, 136)
        Me.tabTVentertainment.TabIndex = 1
        Me.tabTVentertainment.Text = "Entertainment"
        Me.tabTVentertainment.UseVisualStyleBackColor = True
        '
        'lstTVentertainment
        '
        Me.lstTVentertainment.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTVentertainment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTVentertainment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTVentertainment.ForeColor = System.Drawing.Color.White
        Me.lstTVentertainment.FormattingEnabled = True
        Me.lstTVentertainment.Location = New System.Drawing.Point(0, 0)
        Me.lstTVentertainment.Name = "lstTVentertainment"
        Me.lstTVentertainment.Size = New System.Drawing.Size(585, 130)
        Me.lstTVentertainment.Sorted = True
        Me.lstTVentertainment.TabIndex = 2
        '
        'tabTVkids
        '
        Me.tabTVkids.BackColor = System.Drawing.Color.Transparent
        Me.tabTVkids.Controls.Add(Me.lstTVkids)
        Me.tabTVkids.Location = New System.Drawing.Point(4, 25)
        Me.tabTVkids.Name = "tabTVkids"
        Me.tabTVkids.Size = New System.Drawing.Size(584, 136)
        Me.tabTVkids.TabIndex = 9
        Me.tabTVkids.Text = "Kids"
        Me.tabTVkids.UseVisualStyleBackColor = True
        '
        'lstTVkids
        '
        Me.lstTVkids.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstTVkids.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTVkids.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTVkids.ForeColor = System.Drawing.Color.White
        Me.lstTVkids.FormattingEnabled = True
        Me.lstTVkids.Location = New System.Drawing.Point(0, 0)
        Me.lstTVkids.Name = "lstTVkids"
        Me.lstTVkids.Size = New System.Drawing.Size(585, 130)
        Me.lstTVkids.Sorted = True
        Me.lstTVkids.TabIndex = 3
        '
        'barVolume
        '
        Me.barVolume.BackColor = System.Drawing.Color.FromArgb(101, 50, 33)
        Me.barVolume.ForeColor = System.Drawing.Color.White
        Me.barVolume.Location = New System.Drawing.Point(83, 230)
        Me.barVolume.Name = "barVolume"
        Me.barVolume.Size = New System.Drawing.Size(85, 16)
        Me.barVolume.Step = 0
        Me.barVolume.TabIndex = 10
        '
        'pnlAudio
        '
        Me.pnlAudio.BackColor = System.Drawing.Color.Black
        Me.pnlAudio.Controls.Add(Me.player)
        Me.pnlAudio.Controls.Add(Me.lblPlaying)
        Me.pnlAudio.Location = New System.Drawing.Point(304, 274)
        Me.pnlAudio.Name = "pnlAudio"
        Me.pnlAudio.Size = New System.Drawing.Size(595, 275)
        Me.pnlAudio.TabIndex = 21
        '
        'player
        '
        Me.player.Enabled = True
        Me.player.Location = New System.Drawing.Point(0, 0)
        Me.player.Name = "player"
        Me.player.OcxState = CType(resources.GetObject("player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.player.Size = New System.Drawing.Size(603, 272)
        Me.player.TabIndex = 12
        Me.player.TabStop = False
        '
        'lblPlaying
        '
        Me.lblPlaying.BackColor = System.Drawing.Color.Black
        Me.lblPlaying.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaying.ForeColor = System.Drawing.Color.White
        Me.lblPlaying.Location = New System.Drawing.Point(0, 0)
        Me.lblPlaying.Name = "lblPlaying"
        Me.lblPlaying.Size = New System.Drawing.Size(10, 10)
        Me.lblPlaying.TabIndex = 20
        Me.lblPlaying.Text = " "
        Me.lblPlaying.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPlaying.Visible = False
        '
        'btnPlay
        '
        Me.btnPlay.BackColor = System.Drawing.Color.Transparent
        Me.btnPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPlay.FlatAppearance.BorderSize = 0
        Me.btnPlay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPlay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlay.Location = New System.Drawing.Point(12, 48)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(261, 31)
        Me.btnPlay.TabIndex = 22
        Me.btnPlay.UseVisualStyleBackColor = False
        '
        'btnStop
        '
        Me.btnStop.BackColor = System.Drawing.Color.Transparent
        Me.btnStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStop.FlatAppearance.BorderSize = 0
        Me.btnStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStop.Location = New System.Drawing.Point(12, 93)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(261, 31)
        Me.btnStop.TabIndex = 23
        Me.btnStop.UseVisualStyleBackColor = False
        '
        'btnFullscreen
        '
        Me.btnFullscreen.BackColor = System.Drawing.Color.Transparent
        Me.btnFullscreen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFullscreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFullscreen.FlatAppearance.BorderSize = 0
        Me.btnFullscreen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFullscreen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFullscreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFullscreen.Location = New System.Drawing.Point(12, 136)
        Me.btnFullscreen.Name = "btnFullscreen"
        Me.btnFullscreen.Size = New System.Drawing.Size(261, 31)
        Me.btnFullscreen.TabIndex = 24
        Me.btnFullscreen.UseVisualStyleBackColor = False
        Me.btnFullscreen.Visible = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(12, 179)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(261, 31)
        Me.btnClose.TabIndex = 26
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnVolumeDown
        '
        Me.btnVolumeDown.BackColor = System.Drawing.Color.Transparent
        Me.btnVolumeDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnVolumeDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVolumeDown.FlatAppearance.BorderSize = 0
        Me.btnVolumeDown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnVolumeDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVolumeDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVolumeDown.Location = New System.Drawing.Point(52, 222)
        Me.btnVolumeDown.Name = "btnVolumeDown"
        Me.btnVolumeDown.Size = New System.Drawing.Size(27, 31)
        Me.btnVolumeDown.TabIndex = 27
        Me.btnVolumeDown.UseVisualStyleBackColor = False
        '
        'btnVolumeUp
        '
        Me.btnVolumeUp.BackColor = System.Drawing.Color.Transparent
        Me.btnVolumeUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnVolumeUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVolumeUp.FlatAppearance.BorderSize = 0
        Me.btnVolumeUp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnVolumeUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVolumeUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVolumeUp.Location = New System.Drawing.Point(172, 222)
        Me.btnVolumeUp.Name = "btnVolumeUp"
        Me.btnVolumeUp.Size = New System.Drawing.Size(26, 31)
        Me.btnVolumeUp.TabIndex = 28
        Me.btnVolumeUp.UseVisualStyleBackColor = False
        '
        'lblPlaynow
        '
        Me.lblPlaynow.AutoSize = True
        Me.lblPlaynow.BackColor = System.Drawing.Color.White
        Me.lblPlaynow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPlaynow.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaynow.Location = New System.Drawing.Point(307, 558)
        Me.lblPlaynow.Name = "lblPlaynow"
        Me.lblPlaynow.Size = New System.Drawing.Size(282, 23)
        Me.lblPlaynow.TabIndex = 29
        Me.lblPlaynow.Text = "Welkom bij de VALDEBEX Streamer"
        '
        'panelAudio
        '
        Me.panelAudio.BackColor = System.Drawing.Color.Black
        Me.panelAudio.BackgroundImage = CType(resources.GetObject("panelAudio.BackgroundImage"), System.Drawing.Image)
        Me.panelAudio.Location = New System.Drawing.Point(303, 276)
        Me.panelAudio.Name = "panelAudio"
        Me.panelAudio.Size = New System.Drawing.Size(597, 274)
        Me.panelAudio.TabIndex = 31
        '
        'tabsRadio
        '
        Me.tabsRadio.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tabsRadio.Controls.Add(Me.tabRadioPop)
        Me.tabsRadio.Controls.Add(Me.tabRadioDance)
        Me.tabsRadio.Controls.Add(Me.tabRadioActueel)
        Me.tabsRadio.Controls.Add(tabRadioJazz)
        Me.tabsRadio.Controls.Add(Me.tabRadioKlasiek)
        Me.tabsRadio.Controls.Add(Me.tabRadioRB)
        Me.tabsRadio.Controls.Add(Me.tabRadioRock)
        Me.tabsRadio.Controls.Add(Me.tabRadioHardcore)
        Me.tabsRadio.Controls.Add(Me.tabRadioNederlands)
        Me.tabsRadio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tabsRadio.Location = New System.Drawing.Point(304, 78)
        Me.tabsRadio.Multiline = True
        Me.tabsRadio.Name = "tabsRadio"
        Me.tabsRadio.SelectedIndex = 0
        Me.tabsRadio.Size = New System.Drawing.Size(592, 165)
        Me.tabsRadio.TabIndex = 2
        '
        'tabRadioPop
        '
        Me.tabRadioPop.Controls.Add(Me.lstRadioPop)
        Me.tabRadioPop.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioPop.Name = "tabRadioPop"
        Me.tabRadioPop.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioPop.TabIndex = 0
        Me.tabRadioPop.Text = "POP"
        Me.tabRadioPop.UseVisualStyleBackColor = True
        '
        'lstRadioPop
        '
        Me.lstRadioPop.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioPop.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioPop.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioPop.ForeColor = System.Drawing.Color.White
        Me.lstRadioPop.FormattingEnabled = True
        Me.lstRadioPop.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioPop.Name = "lstRadioPop"
        Me.lstRadioPop.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioPop.Sorted = True
        Me.lstRadioPop.TabIndex = 2
        '
        'tabRadioDance
        '
        Me.tabRadioDance.Controls.Add(Me.lstRadioDance)
        Me.tabRadioDance.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioDance.Name = "tabRadioDance"
        Me.tabRadioDance.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioDance.TabIndex = 1
        Me.tabRadioDance.Text = "Dance/Trance"
        Me.tabRadioDance.UseVisualStyleBackColor = True
        '
        'lstRadioDance
        '
        Me.lstRadioDance.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioDance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioDance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioDance.ForeColor = System.Drawing.Color.White
        Me.lstRadioDance.FormattingEnabled = True
        Me.lstRadioDance.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioDance.Name = "lstRadioDance"
        Me.lstRadioDance.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioDance.Sorted = True
        Me.lstRadioDance.TabIndex = 2
        '
        'tabRadioActueel
        '
        Me.tabRadioActueel.Controls.Add(Me.lstRadioActueel)
        Me.tabRadioActueel.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioActueel.Name = "tabRadioActueel"
        Me.tabRadioActueel.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioActueel.TabIndex = 2
        Me.tabRadioActueel.Text = "Actueel"
        Me.tabRadioActueel.UseVisualStyleBackColor = True
        '
        'lstRadioActueel
        '
        Me.lstRadioActueel.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioActueel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioActueel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioActueel.ForeColor = System.Drawing.Color.White
        Me.lstRadioActueel.FormattingEnabled = True
        Me.lstRadioActueel.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioActueel.Name = "lstRadioActueel"
        Me.lstRadioActueel.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioActueel.Sorted = True
        Me.lstRadioActueel.TabIndex = 2
        '
        'tabRadioKlasiek
        '
        Me.tabRadioKlasiek.Controls.Add(Me.lstRadioKlasiek)
        Me.tabRadioKlasiek.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioKlasiek.Name = "tabRadioKlasiek"
        Me.tabRadioKlasiek.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioKlasiek.TabIndex = 4
        Me.tabRadioKlasiek.Text = "Klasiek"
        Me.tabRadioKlasiek.UseVisualStyleBackColor = True
        '
        'lstRadioKlasiek
        '
        Me.lstRadioKlasiek.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioKlasiek.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioKlasiek.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioKlasiek.ForeColor = System.Drawing.Color.White
        Me.lstRadioKlasiek.FormattingEnabled = True
        Me.lstRadioKlasiek.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioKlasiek.Name = "lstRadioKlasiek"
        Me.lstRadioKlasiek.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioKlasiek.Sorted = True
        Me.lstRadioKlasiek.TabIndex = 2
        '
        'tabRadioRB
        '
        Me.tabRadioRB.Controls.Add(Me.lstRadioRB)
        Me.tabRadioRB.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioRB.Name = "tabRadioRB"
        Me.tabRadioRB.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioRB.TabIndex = 5
        Me.tabRadioRB.Text = "R&B"
        Me.tabRadioRB.UseVisualStyleBackColor = True
        '
        'lstRadioRB
        '
        Me.lstRadioRB.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioRB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioRB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioRB.ForeColor = System.Drawing.Color.White
        Me.lstRadioRB.FormattingEnabled = True
        Me.lstRadioRB.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioRB.Name = "lstRadioRB"
        Me.lstRadioRB.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioRB.Sorted = True
        Me.lstRadioRB.TabIndex = 2
        '
        'tabRadioRock
        '
        Me.tabRadioRock.Controls.Add(Me.lstRadioRock)
        Me.tabRadioRock.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioRock.Name = "tabRadioRock"
        Me.tabRadioRock.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioRock.TabIndex = 6
        Me.tabRadioRock.Text = "Rock"
        Me.tabRadioRock.UseVisualStyleBackColor = True
        '
        'lstRadioRock
        '
        Me.lstRadioRock.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioRock.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioRock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioRock.ForeColor = System.Drawing.Color.White
        Me.lstRadioRock.FormattingEnabled = True
        Me.lstRadioRock.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioRock.Name = "lstRadioRock"
        Me.lstRadioRock.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioRock.Sorted = True
        Me.lstRadioRock.TabIndex = 2
        '
        'tabRadioHardcore
        '
        Me.tabRadioHardcore.Controls.Add(Me.lstRadioHardcore)
        Me.tabRadioHardcore.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioHardcore.Name = "tabRadioHardcore"
        Me.tabRadioHardcore.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioHardcore.TabIndex = 7
        Me.tabRadioHardcore.Text = "Hardcore"
        Me.tabRadioHardcore.UseVisualStyleBackColor = True
        '
        'lstRadioHardcore
        '
        Me.lstRadioHardcore.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioHardcore.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioHardcore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioHardcore.ForeColor = System.Drawing.Color.White
        Me.lstRadioHardcore.FormattingEnabled = True
        Me.lstRadioHardcore.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioHardcore.Name = "lstRadioHardcore"
        Me.lstRadioHardcore.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioHardcore.Sorted = True
        Me.lstRadioHardcore.TabIndex = 2
        '
        'tabRadioNederlands
        '
        Me.tabRadioNederlands.Controls.Add(Me.Panel4)
        Me.tabRadioNederlands.Controls.Add(Me.Panel6)
        Me.tabRadioNederlands.Controls.Add(Me.lstRadioNederlands)
        Me.tabRadioNederlands.Location = New System.Drawing.Point(4, 25)
        Me.tabRadioNederlands.Name = "tabRadioNederlands"
        Me.tabRadioNederlands.Size = New System.Drawing.Size(584, 136)
        Me.tabRadioNederlands.TabIndex = 8
        Me.tabRadioNederlands.Text = "Nederlands"
        Me.tabRadioNederlands.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(87, 45, 31)
        Me.Panel4.Location = New System.Drawing.Point(580, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 135)
        Me.Panel4.TabIndex = 33
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(87, 45, 31)
        Me.Panel6.Location = New System.Drawing.Point(-7, -3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(603, 0)
        Me.Panel6.TabIndex = 32
        '
        'lstRadioNederlands
        '
        Me.lstRadioNederlands.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lstRadioNederlands.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRadioNederlands.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRadioNederlands.ForeColor = System.Drawing.Color.White
        Me.lstRadioNederlands.FormattingEnabled = True
        Me.lstRadioNederlands.Location = New System.Drawing.Point(0, 0)
        Me.lstRadioNederlands.Name = "lstRadioNederlands"
        Me.lstRadioNederlands.Size = New System.Drawing.Size(585, 130)
        Me.lstRadioNederlands.Sorted = True
        Me.lstRadioNederlands.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.Controls.Add(Me.toolbar)
        Me.Panel1.Location = New System.Drawing.Point(304, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 25)
        Me.Panel1.TabIndex = 32
        '
        'toolbar
        '
        Me.toolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolbarRadio, Me.toolbarTV, Me.toolbarChatbox, Me.toolbarInfo})
        Me.toolbar.Location = New System.Drawing.Point(0, 0)
        Me.toolbar.Name = "toolbar"
        Me.toolbar.Size = New System.Drawing.Size(592, 25)
        Me.toolbar.TabIndex = 0
        Me.toolbar.Text = "ToolStrip1"
        '
        'toolbarRadio
        '
        Me.toolbarRadio.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbarRadio.Image = CType(resources.GetObject("toolbarRadio.Image"), System.Drawing.Image)
        Me.toolbarRadio.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbarRadio.Name = "toolbarRadio"
        Me.toolbarRadio.Size = New System.Drawing.Size(23, 22)
        Me.toolbarRadio.Text = "Toon audiostreams"
        '
        'toolbarTV
        '
        Me.toolbarTV.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbarTV.Image = CType(resources.GetObject("toolbarTV.Image"), System.Drawing.Image)
        Me.toolbarTV.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbarTV.Name = "toolbarTV"
        Me.toolbarTV.Size = New System.Drawing.Size(23, 22)
        Me.toolbarTV.Text = "Toon videostreams"
        '
        'toolbarChatbox
        '
        Me.toolbarChatbox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbarChatbox.Image = CType(resources.GetObject("toolbarChatbox.Image"), System.Drawing.Image)
        Me.toolbarChatbox.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbarChatbox.Name = "toolbarChatbox"
        Me.toolbarChatbox.Size = New System.Drawing.Size(23, 22)
        Me.toolbarChatbox.Text = "Open ChatBOX"
        '
        'toolbarInfo
        '
        Me.toolbarInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbarInfo.Image = CType(resources.GetObject("toolbarInfo.Image"), System.Drawing.Image)
        Me.toolbarInfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbarInfo.Name = "toolbarInfo"
        Me.toolbarInfo.Size = New System.Drawing.Size(23, 22)
        Me.toolbarInfo.Text = "Programma informatie"
        '
        'lblPlaynowLink
        '
        Me.lblPlaynowLink.AutoSize = True
        Me.lblPlaynowLink.Location = New System.Drawing.Point(27, 537)
        Me.lblPlaynowLink.Name = "lblPlaynowLink"
        Me.lblPlaynowLink.Size = New System.Drawing.Size(91, 13)
        Me.lblPlaynowLink.TabIndex = 33
        Me.lblPlaynowLink.Text = "http://www.stationlist.example"
        Me.lblPlaynowLink.Visible = False
        '
        'streamer
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(128, 64, 0)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(922, 611)
        Me.Controls.Add(Me.lblPlaynowLink)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tabsRadio)
        Me.Controls.Add(Me.panelAudio)
        Me.Controls.Add(Me.lblPlaynow)
        Me.Controls.Add(Me.btnVolumeUp)
        Me.Controls.Add(Me.btnVolumeDown)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnFullscreen)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnPlay)
        Me.Controls.Add(Me.pnlAudio)
        Me.Controls.Add(Me.barVolume)
        Me.Controls.Add(Me.tabsTV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MaximizeBox = False
        Me.Name = "streamer"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "VALDEBEX Streamer 1.1"
        tabRadioJazz.ResumeLayout(False)
        Me.tabsTV.ResumeLayout(False)
        Me.tabTValgemeen.ResumeLayout(False)
        Me.tabTVmuziek.ResumeLayout(False)
        Me.tabTVnieuws.ResumeLayout(False)
        Me.tabTVsport.ResumeLayout(False)
        Me.tabTVfilm.ResumeLayout(False)
        Me.tabTVreality.ResumeLayout(False)
        Me.tabTVentertainment.ResumeLayout(False)
        Me.tabTVkids.ResumeLayout(False)
        Me.pnlAudio.ResumeLayout(False)
        CType(Me.player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabsRadio.ResumeLayout(False)
        Me.tabRadioPop.ResumeLayout(False)
        Me.tabRadioDance.ResumeLayout(False)
        Me.tabRadioActueel.ResumeLayout(False)
        Me.tabRadioKlasiek.ResumeLayout(False)
        Me.tabRadioRB.ResumeLayout(False)
        Me.tabRadioRock.ResumeLayout(False)
        Me.tabRadioHardcore.ResumeLayout(False)
        Me.tabRadioNederlands.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.toolbar.ResumeLayout(False)
        Me.toolbar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tmr1 As System.Windows.Forms.Timer
    Friend WithEvents tmrSpot As System.Windows.Forms.Timer
    Friend WithEvents notifyicon As System.Windows.Forms.NotifyIcon
    Friend WithEvents tabsTV As System.Windows.Forms.TabControl
    Friend WithEvents tabTValgemeen As System.Windows.Forms.TabPage
    Friend WithEvents lstTValgemeen As System.Windows.Forms.ListBox
    Friend WithEvents tabTVmuziek As System.Windows.Forms.TabPage
    Friend WithEvents lstTVmuziek As System.Windows.Forms.ListBox
    Friend WithEvents tabTVnieuws As System.Windows.Forms.TabPage
    Friend WithEvents lstTVnieuws As System.Windows.Forms.ListBox
    Friend WithEvents tabTVsport As System.Windows.Forms.TabPage
    Friend WithEvents lstTVsport As System.Windows.Forms.ListBox
    Friend WithEvents tabTVfilm As System.Windows.Forms.TabPage
    Friend WithEvents lstTVfilm As System.Windows.Forms.ListBox
    Friend WithEvents tabTVreality As System.Windows.Forms.TabPage
    Friend WithEvents lstTVreality As System.Windows.Forms.ListBox
    Friend WithEvents tabTVentertainment As System.Windows.Forms.TabPage
    Friend WithEvents lstTVentertainment As System.Windows.Forms.ListBox
    Friend WithEvents tabTVkids As System.Windows.Forms.TabPage
    Friend WithEvents lstTVkids As System.Windows.Forms.ListBox
    Friend WithEvents barVolume As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlAudio As System.Windows.Forms.Panel
    Friend WithEvents player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents lblPlaying As System.Windows.Forms.Label
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnFullscreen As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnVolumeDown As System.Windows.Forms.Button
    Friend WithEvents btnVolumeUp As System.Windows.Forms.Button
    Friend WithEvents lblPlaynow As System.Windows.Forms.Label
    Friend WithEvents panelAudio As System.Windows.Forms.Panel
    Friend WithEvents tabsRadio As System.Windows.Forms.TabControl
    Friend WithEvents tabRadioPop As System.Windows.Forms.TabPage
    Friend WithEvents lstRadioPop As System.Windows.Forms.ListBox
    Friend WithEvents tabRadioDance As System.Windows.Forms.TabPage
    Friend WithEvents lstRadioDance As System.Windows.Forms.ListBox
    Friend WithEvents tabRadioActueel As System.Windows.Forms.TabPage
    Friend WithEvents lstRadioActueel As System.Windows.Forms.ListBox
    Friend WithEvents lstRadioJazz As System.Windows.Forms.ListBox
    Friend WithEvents tabRadioKlasiek As System.Windows.Forms.TabPage
    Friend WithEvents lstRadioKlasiek As System.Windows.Forms.ListBox
    Friend WithEvents tabRadioRB As System.Windows.Forms.TabPage
    Friend WithEvents lstRadioRB As System.Windows.Forms.ListBox
    Friend WithEvents tabRadioRock As System.Windows.Forms.TabPage
    Friend WithEvents lstRadioRock As System.Windows.Forms.ListBox
    Friend WithEvents tabRadioHardcore As System.Windows.Forms.TabPage
    Friend WithEvents lstRadioHardcore As System.Windows.Forms.ListBox
    Friend WithEvents tabRadioNederlands As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lstRadioNederlands As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents toolbar As System.Windows.Forms.ToolStrip
    Friend WithEvents toolbarRadio As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbarTV As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbarChatbox As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbarInfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblPlaynowLink As System.Windows.Forms.Label
    Friend WithEvents tmrPlayerStatus As System.Windows.Forms.Timer
    Friend WithEvents tmrPlayerStatus2 As System.Windows.Forms.Timer
End Class
