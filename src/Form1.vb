Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.fxprev = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.save_btn = New System.Windows.Forms.Button
        Me.code_txt = New System.Windows.Forms.TextBox
        Me.file_tname = New System.Windows.Forms.TextBox
        Me.compilensee = New System.Windows.Forms.Button
        Me.open_sav_folder = New System.Windows.Forms.FolderBrowserDialog
        Me.my_sav_path = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.jumpsto = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.loop_no = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.text_color = New System.Windows.Forms.TextBox
        Me.back_color = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.linktarget = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.linksto = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.T5size = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.T4size = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.T3size = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.T2size = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.T1size = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.T5y = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.T4y = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.T3y = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.T2y = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.T1y = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.T5x = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.T4x = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.T3x = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.T2x = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.T1x = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EffectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutumnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeetlesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlindsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BoxesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BullitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButterfliesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CallingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChristmasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CrossToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CybersnowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CybertalkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CybertrickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DotsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DoublewaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ElevatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExplosionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FlareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FlashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FlipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FutureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlobeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HalloweenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PartyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhotocopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PowerzoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReflectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShamrockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShockingsnowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SilentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmoothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpinnerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpookyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TechnoballsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TechnoburstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TelephoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TravelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TriplecharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TriplezoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsstarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ValentinesdayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WavesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WorldmapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZipperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.fxprev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fxprev
        '
        Me.fxprev.Enabled = True
        Me.fxprev.Location = New System.Drawing.Point(15, 272)
        Me.fxprev.Name = "fxprev"
        Me.fxprev.OcxState = CType(resources.GetObject("fxprev.OcxState"), System.Windows.Forms.AxHost.State)
        Me.fxprev.Size = New System.Drawing.Size(672, 216)
        Me.fxprev.TabIndex = 3
        '
        'save_btn
        '
        Me.save_btn.Location = New System.Drawing.Point(594, 494)
        Me.save_btn.Name = "save_btn"
        Me.save_btn.Size = New System.Drawing.Size(93, 25)
        Me.save_btn.TabIndex = 5
        Me.save_btn.Text = "Save As"
        Me.save_btn.UseVisualStyleBackColor = True
        '
        'code_txt
        '
        Me.code_txt.Location = New System.Drawing.Point(12, 493)
        Me.code_txt.Name = "code_txt"
        Me.code_txt.Size = New System.Drawing.Size(10, 20)
        Me.code_txt.TabIndex = 6
        Me.code_txt.Visible = False
        '
        'file_tname
        '
        Me.file_tname.Location = New System.Drawing.Point(61, 494)
        Me.file_tname.Name = "file_tname"
        Me.file_tname.Size = New System.Drawing.Size(15, 20)
        Me.file_tname.TabIndex = 7
        Me.file_tname.Visible = False
        '
        'compilensee
        '
        Me.compilensee.Location = New System.Drawing.Point(461, 494)
        Me.compilensee.Name = "compilensee"
        Me.compilensee.Size = New System.Drawing.Size(122, 25)
        Me.compilensee.TabIndex = 8
        Me.compilensee.Text = "Compile And See"
        Me.compilensee.UseVisualStyleBackColor = True
        '
        'my_sav_path
        '
        Me.my_sav_path.Location = New System.Drawing.Point(212, 494)
        Me.my_sav_path.Name = "my_sav_path"
        Me.my_sav_path.Size = New System.Drawing.Size(22, 20)
        Me.my_sav_path.TabIndex = 9
        Me.my_sav_path.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.bg
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.jumpsto)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.loop_no)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.text_color)
        Me.Panel1.Controls.Add(Me.back_color)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.linktarget)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.linksto)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.T5size)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.T4size)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.T3size)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.T2size)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.T1size)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.T5y)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.T4y)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.T3y)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.T2y)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.T1y)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.T5x)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.T4x)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.T3x)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.T2x)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.T1x)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Text5)
        Me.Panel1.Controls.Add(Me.Text4)
        Me.Panel1.Controls.Add(Me.Text3)
        Me.Panel1.Controls.Add(Me.Text2)
        Me.Panel1.Controls.Add(Me.Text1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(699, 242)
        Me.Panel1.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(3, 214)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 13)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "Jump"
        '
        'jumpsto
        '
        Me.jumpsto.Location = New System.Drawing.Point(43, 211)
        Me.jumpsto.Name = "jumpsto"
        Me.jumpsto.Size = New System.Drawing.Size(274, 20)
        Me.jumpsto.TabIndex = 51
        Me.jumpsto.Text = "http://msn.com"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(331, 214)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 13)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "Loop"
        '
        'loop_no
        '
        Me.loop_no.Location = New System.Drawing.Point(368, 211)
        Me.loop_no.Name = "loop_no"
        Me.loop_no.Size = New System.Drawing.Size(87, 20)
        Me.loop_no.TabIndex = 49
        Me.loop_no.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(501, 214)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(55, 13)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "Text Color"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(501, 189)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 13)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Back Color"
        '
        'text_color
        '
        Me.text_color.Location = New System.Drawing.Point(566, 211)
        Me.text_color.Name = "text_color"
        Me.text_color.Size = New System.Drawing.Size(100, 20)
        Me.text_color.TabIndex = 46
        Me.text_color.Text = "FFFFFF"
        '
        'back_color
        '
        Me.back_color.Location = New System.Drawing.Point(566, 185)
        Me.back_color.Name = "back_color"
        Me.back_color.Size = New System.Drawing.Size(100, 20)
        Me.back_color.TabIndex = 45
        Me.back_color.Text = "000000"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(12, 229)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Preview"
        '
        'linktarget
        '
        Me.linktarget.Location = New System.Drawing.Point(368, 186)
        Me.linktarget.Name = "linktarget"
        Me.linktarget.Size = New System.Drawing.Size(87, 20)
        Me.linktarget.TabIndex = 42
        Me.linktarget.Text = "_self"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(328, 189)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Target"
        '
        'linksto
        '
        Me.linksto.Location = New System.Drawing.Point(43, 185)
        Me.linksto.Name = "linksto"
        Me.linksto.Size = New System.Drawing.Size(274, 20)
        Me.linksto.TabIndex = 40
        Me.linksto.Text = "http://msn.com"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(3, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 13)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "Link"
        '
        'T5size
        '
        Me.T5size.Location = New System.Drawing.Point(554, 144)
        Me.T5size.Name = "T5size"
        Me.T5size.Size = New System.Drawing.Size(42, 20)
        Me.T5size.TabIndex = 38
        Me.T5size.Text = "75"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(521, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Size"
        '
        'T4size
        '
        Me.T4size.Location = New System.Drawing.Point(554, 115)
        Me.T4size.Name = "T4size"
        Me.T4size.Size = New System.Drawing.Size(42, 20)
        Me.T4size.TabIndex = 36
        Me.T4size.Text = "75"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(521, 119)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "Size"
        '
        'T3size
        '
        Me.T3size.Location = New System.Drawing.Point(554, 86)
        Me.T3size.Name = "T3size"
        Me.T3size.Size = New System.Drawing.Size(42, 20)
        Me.T3size.TabIndex = 34
        Me.T3size.Text = "75"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(521, 90)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 13)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "Size"
        '
        'T2size
        '
        Me.T2size.Location = New System.Drawing.Point(554, 60)
        Me.T2size.Name = "T2size"
        Me.T2size.Size = New System.Drawing.Size(42, 20)
        Me.T2size.TabIndex = 32
        Me.T2size.Text = "75"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(521, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "Size"
        '
        'T1size
        '
        Me.T1size.Location = New System.Drawing.Point(554, 34)
        Me.T1size.Name = "T1size"
        Me.T1size.Size = New System.Drawing.Size(42, 20)
        Me.T1size.TabIndex = 24
        Me.T1size.Text = "75"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(521, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Size"
        '
        'T5y
        '
        Me.T5y.Location = New System.Drawing.Point(461, 142)
        Me.T5y.Name = "T5y"
        Me.T5y.Size = New System.Drawing.Size(42, 20)
        Me.T5y.TabIndex = 30
        Me.T5y.Text = "150"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(420, 146)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Y Pos"
        '
        'T4y
        '
        Me.T4y.Location = New System.Drawing.Point(461, 116)
        Me.T4y.Name = "T4y"
        Me.T4y.Size = New System.Drawing.Size(42, 20)
        Me.T4y.TabIndex = 28
        Me.T4y.Text = "150"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(420, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Y Pos"
        '
        'T3y
        '
        Me.T3y.Location = New System.Drawing.Point(461, 90)
        Me.T3y.Name = "T3y"
        Me.T3y.Size = New System.Drawing.Size(42, 20)
        Me.T3y.TabIndex = 26
        Me.T3y.Text = "150"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(420, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Y Pos"
        '
        'T2y
        '
        Me.T2y.Location = New System.Drawing.Point(461, 64)
        Me.T2y.Name = "T2y"
        Me.T2y.Size = New System.Drawing.Size(42, 20)
        Me.T2y.TabIndex = 24
        Me.T2y.Text = "150"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(420, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Y Pos"
        '
        'T1y
        '
        Me.T1y.Location = New System.Drawing.Point(461, 37)
        Me.T1y.Name = "T1y"
        Me.T1y.Size = New System.Drawing.Size(42, 20)
        Me.T1y.TabIndex = 22
        Me.T1y.Text = "150"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(420, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Y Pos"
        '
        'T5x
        '
        Me.T5x.Location = New System.Drawing.Point(368, 145)
        Me.T5x.Name = "T5x"
        Me.T5x.Size = New System.Drawing.Size(42, 20)
        Me.T5x.TabIndex = 20
        Me.T5x.Text = "10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(327, 149)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "X Pos"
        '
        'T4x
        '
        Me.T4x.Location = New System.Drawing.Point(368, 119)
        Me.T4x.Name = "T4x"
        Me.T4x.Size = New System.Drawing.Size(42, 20)
        Me.T4x.TabIndex = 18
        Me.T4x.Text = "10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(327, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "X Pos"
        '
        'T3x
        '
        Me.T3x.Location = New System.Drawing.Point(368, 93)
        Me.T3x.Name = "T3x"
        Me.T3x.Size = New System.Drawing.Size(42, 20)
        Me.T3x.TabIndex = 16
        Me.T3x.Text = "10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(327, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "X Pos"
        '
        'T2x
        '
        Me.T2x.Location = New System.Drawing.Point(368, 67)
        Me.T2x.Name = "T2x"
        Me.T2x.Size = New System.Drawing.Size(42, 20)
        Me.T2x.TabIndex = 14
        Me.T2x.Text = "10"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(327, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "X Pos"
        '
        'T1x
        '
        Me.T1x.Location = New System.Drawing.Point(368, 41)
        Me.T1x.Name = "T1x"
        Me.T1x.Size = New System.Drawing.Size(42, 20)
        Me.T1x.TabIndex = 12
        Me.T1x.Text = "10"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(327, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "X Pos"
        '
        'Text5
        '
        Me.Text5.Location = New System.Drawing.Point(43, 148)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(274, 20)
        Me.Text5.TabIndex = 10
        Me.Text5.Text = "Created By: Bellavan Doe"
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(43, 120)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(274, 20)
        Me.Text4.TabIndex = 9
        Me.Text4.Text = "For Ur Sites"
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(43, 94)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(274, 20)
        Me.Text3.TabIndex = 8
        Me.Text3.Text = "Cool New Animated Flash"
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(43, 68)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(274, 20)
        Me.Text2.TabIndex = 7
        Me.Text2.Text = "The New Tool To Make"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(43, 41)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(274, 20)
        Me.Text1.TabIndex = 6
        Me.Text1.Text = "Bellavan Fx"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(3, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Text5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(3, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Text4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(3, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Text3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Text2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Text1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Effect Settings"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.b_back
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EffectsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(699, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EffectsToolStripMenuItem
        '
        Me.EffectsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AToolStripMenuItem, Me.BToolStripMenuItem, Me.CToolStripMenuItem, Me.DToolStripMenuItem, Me.EToolStripMenuItem, Me.FToolStripMenuItem, Me.GToolStripMenuItem, Me.HToolStripMenuItem, Me.MToolStripMenuItem, Me.PToolStripMenuItem, Me.RToolStripMenuItem, Me.SToolStripMenuItem, Me.TToolStripMenuItem, Me.UToolStripMenuItem, Me.VToolStripMenuItem, Me.WToolStripMenuItem, Me.ZToolStripMenuItem})
        Me.EffectsToolStripMenuItem.Name = "EffectsToolStripMenuItem"
        Me.EffectsToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.EffectsToolStripMenuItem.Text = "Effects"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArrowsToolStripMenuItem, Me.AutumnToolStripMenuItem})
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.AToolStripMenuItem.Text = "A"
        '
        'ArrowsToolStripMenuItem
        '
        Me.ArrowsToolStripMenuItem.Name = "ArrowsToolStripMenuItem"
        Me.ArrowsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ArrowsToolStripMenuItem.Text = "Arrows"
        '
        'AutumnToolStripMenuItem
        '
        Me.AutumnToolStripMenuItem.Name = "AutumnToolStripMenuItem"
        Me.AutumnToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AutumnToolStripMenuItem.Text = "Autumn"
        '
        'BToolStripMenuItem
        '
        Me.BToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BangToolStripMenuItem, Me.BeetlesToolStripMenuItem, Me.BlindsToolStripMenuItem, Me.BlurToolStripMenuItem, Me.BoxesToolStripMenuItem, Me.BullitToolStripMenuItem, Me.ButterfliesToolStripMenuItem})
        Me.BToolStripMenuItem.Name = "BToolStripMenuItem"
        Me.BToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.BToolStripMenuItem.Text = "B"
        '
        'BangToolStripMenuItem
        '
        Me.BangToolStripMenuItem.Name = "BangToolStripMenuItem"
        Me.BangToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.BangToolStripMenuItem.Text = "Bang"
        '
        'BeetlesToolStripMenuItem
        '
        Me.BeetlesToolStripMenuItem.Name = "BeetlesToolStripMenuItem"
        Me.BeetlesToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.BeetlesToolStripMenuItem.Text = "Beetles"
        '
        'BlindsToolStripMenuItem
        '
        Me.BlindsToolStripMenuItem.Name = "BlindsToolStripMenuItem"
        Me.BlindsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.BlindsToolStripMenuItem.Text = "Blinds"
        '
        'BlurToolStripMenuItem
        '
        Me.BlurToolStripMenuItem.Name = "BlurToolStripMenuItem"
        Me.BlurToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.BlurToolStripMenuItem.Text = "Blur"
        '
        'BoxesToolStripMenuItem
        '
        Me.BoxesToolStripMenuItem.Name = "BoxesToolStripMenuItem"
        Me.BoxesToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.BoxesToolStripMenuItem.Text = "Boxes"
        '
        'BullitToolStripMenuItem
        '
        Me.BullitToolStripMenuItem.Name = "BullitToolStripMenuItem"
        Me.BullitToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.BullitToolStripMenuItem.Text = "Bullit"
        '
        'ButterfliesToolStripMenuItem
        '
        Me.ButterfliesToolStripMenuItem.Name = "ButterfliesToolStripMenuItem"
        Me.ButterfliesToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ButterfliesToolStripMenuItem.Text = "Butterflies"
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CallingToolStripMenuItem, Me.ChristmasToolStripMenuItem, Me.ConnectionToolStripMenuItem, Me.CrossToolStripMenuItem, Me.CybersnowToolStripMenuItem, Me.CybertalkToolStripMenuItem, Me.CybertrickToolStripMenuItem})
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.CToolStripMenuItem.Text = "C"
        '
        'CallingToolStripMenuItem
        '
        Me.CallingToolStripMenuItem.Name = "CallingToolStripMenuItem"
        Me.CallingToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.CallingToolStripMenuItem.Text = "Calling"
        '
        'ChristmasToolStripMenuItem
        '
        Me.ChristmasToolStripMenuItem.Name = "ChristmasToolStripMenuItem"
        Me.ChristmasToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ChristmasToolStripMenuItem.Text = "Christmas"
        '
        'ConnectionToolStripMenuItem
        '
        Me.ConnectionToolStripMenuItem.Name = "ConnectionToolStripMenuItem"
        Me.ConnectionToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ConnectionToolStripMenuItem.Text = "Connection"
        '
        'CrossToolStripMenuItem
        '
        Me.CrossToolStripMenuItem.Name = "CrossToolStripMenuItem"
        Me.CrossToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.CrossToolStripMenuItem.Text = "Cross"
        '
        'CybersnowToolStripMenuItem
        '
        Me.CybersnowToolStripMenuItem.Name = "CybersnowToolStripMenuItem"
        Me.CybersnowToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.CybersnowToolStripMenuItem.Text = "Cybersnow"
        '
        'CybertalkToolStripMenuItem
        '
        Me.CybertalkToolStripMenuItem.Name = "CybertalkToolStripMenuItem"
        Me.CybertalkToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.CybertalkToolStripMenuItem.Text = "Cybertalk"
        '
        'CybertrickToolStripMenuItem
        '
        Me.CybertrickToolStripMenuItem.Name = "CybertrickToolStripMenuItem"
        Me.CybertrickToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.CybertrickToolStripMenuItem.Text = "Cybertrick"
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DotsToolStripMenuItem, Me.DoublewaveToolStripMenuItem})
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.DToolStripMenuItem.Text = "D"
        '
        'DotsToolStripMenuItem
        '
        Me.DotsToolStripMenuItem.Name = "DotsToolStripMenuItem"
        Me.DotsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.DotsToolStripMenuItem.Text = "Dots"
        '
        'DoublewaveToolStripMenuItem
        '
        Me.DoublewaveToolStripMenuItem.Name = "DoublewaveToolStripMenuItem"
        Me.DoublewaveToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.DoublewaveToolStripMenuItem.Text = "Doublewave"
        '
        'EToolStripMenuItem
        '
        Me.EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EasterToolStripMenuItem, Me.ElevatorToolStripMenuItem, Me.ExplosionToolStripMenuItem})
        Me.EToolStripMenuItem.Name = "EToolStripMenuItem"
        Me.EToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.EToolStripMenuItem.Text = "E"
        '
        'EasterToolStripMenuItem
        '
        Me.EasterToolStripMenuItem.Name = "EasterToolStripMenuItem"
        Me.EasterToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.EasterToolStripMenuItem.Text = "Easter"
        '
        'ElevatorToolStripMenuItem
        '
        Me.ElevatorToolStripMenuItem.Name = "ElevatorToolStripMenuItem"
        Me.ElevatorToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ElevatorToolStripMenuItem.Text = "Elevator"
        '
        'ExplosionToolStripMenuItem
        '
        Me.ExplosionToolStripMenuItem.Name = "ExplosionToolStripMenuItem"
        Me.ExplosionToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ExplosionToolStripMenuItem.Text = "Explosion"
        '
        'FToolStripMenuItem
        '
        Me.FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FenceToolStripMenuItem, Me.FireToolStripMenuItem, Me.FlareToolStripMenuItem, Me.FlashToolStripMenuItem, Me.FlipToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.FutureToolStripMenuItem})
        Me.FToolStripMenuItem.Name = "FToolStripMenuItem"
        Me.FToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.FToolStripMenuItem.Text = "F"
        '
        'FenceToolStripMenuItem
        '
        Me.FenceToolStripMenuItem.Name = "FenceToolStripMenuItem"
        Me.FenceToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FenceToolStripMenuItem.Text = "Fence"
        '
        'FireToolStripMenuItem
        '
        Me.FireToolStripMenuItem.Name = "FireToolStripMenuItem"
        Me.FireToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FireToolStripMenuItem.Text = "Fire"
        '
        'FlareToolStripMenuItem
        '
        Me.FlareToolStripMenuItem.Name = "FlareToolStripMenuItem"
        Me.FlareToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FlareToolStripMenuItem.Text = "Flare"
        '
        'FlashToolStripMenuItem
        '
        Me.FlashToolStripMenuItem.Name = "FlashToolStripMenuItem"
        Me.FlashToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FlashToolStripMenuItem.Text = "Flash"
        '
        'FlipToolStripMenuItem
        '
        Me.FlipToolStripMenuItem.Name = "FlipToolStripMenuItem"
        Me.FlipToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FlipToolStripMenuItem.Text = "Flip"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'FutureToolStripMenuItem
        '
        Me.FutureToolStripMenuItem.Name = "FutureToolStripMenuItem"
        Me.FutureToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FutureToolStripMenuItem.Text = "Future"
        '
        'GToolStripMenuItem
        '
        Me.GToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GlobeToolStripMenuItem})
        Me.GToolStripMenuItem.Name = "GToolStripMenuItem"
        Me.GToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.GToolStripMenuItem.Text = "G"
        '
        'GlobeToolStripMenuItem
        '
        Me.GlobeToolStripMenuItem.Name = "GlobeToolStripMenuItem"
        Me.GlobeToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.GlobeToolStripMenuItem.Text = "Globe"
        '
        'HToolStripMenuItem
        '
        Me.HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HalloweenToolStripMenuItem})
        Me.HToolStripMenuItem.Name = "HToolStripMenuItem"
        Me.HToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.HToolStripMenuItem.Text = "H"
        '
        'HalloweenToolStripMenuItem
        '
        Me.HalloweenToolStripMenuItem.Name = "HalloweenToolStripMenuItem"
        Me.HalloweenToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HalloweenToolStripMenuItem.Text = "Halloween"
        '
        'MToolStripMenuItem
        '
        Me.MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MatrixToolStripMenuItem})
        Me.MToolStripMenuItem.Name = "MToolStripMenuItem"
        Me.MToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.MToolStripMenuItem.Text = "M"
        '
        'MatrixToolStripMenuItem
        '
        Me.MatrixToolStripMenuItem.Name = "MatrixToolStripMenuItem"
        Me.MatrixToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.MatrixToolStripMenuItem.Text = "Matrix"
        '
        'PToolStripMenuItem
        '
        Me.PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PartyToolStripMenuItem, Me.PhotocopyToolStripMenuItem, Me.PingToolStripMenuItem, Me.PowerzoomToolStripMenuItem})
        Me.PToolStripMenuItem.Name = "PToolStripMenuItem"
        Me.PToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.PToolStripMenuItem.Text = "P"
        '
        'PartyToolStripMenuItem
        '
        Me.PartyToolStripMenuItem.Name = "PartyToolStripMenuItem"
        Me.PartyToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PartyToolStripMenuItem.Text = "Party"
        '
        'PhotocopyToolStripMenuItem
        '
        Me.PhotocopyToolStripMenuItem.Name = "PhotocopyToolStripMenuItem"
        Me.PhotocopyToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PhotocopyToolStripMenuItem.Text = "Photocopy"
        '
        'PingToolStripMenuItem
        '
        Me.PingToolStripMenuItem.Name = "PingToolStripMenuItem"
        Me.PingToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PingToolStripMenuItem.Text = "Ping"
        '
        'PowerzoomToolStripMenuItem
        '
        Me.PowerzoomToolStripMenuItem.Name = "PowerzoomToolStripMenuItem"
        Me.PowerzoomToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PowerzoomToolStripMenuItem.Text = "Powerzoom"
        '
        'RToolStripMenuItem
        '
        Me.RToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioToolStripMenuItem, Me.ReflectionToolStripMenuItem})
        Me.RToolStripMenuItem.Name = "RToolStripMenuItem"
        Me.RToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.RToolStripMenuItem.Text = "R"
        '
        'RadioToolStripMenuItem
        '
        Me.RadioToolStripMenuItem.Name = "RadioToolStripMenuItem"
        Me.RadioToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.RadioToolStripMenuItem.Text = "Radio"
        '
        'ReflectionToolStripMenuItem
        '
        Me.ReflectionToolStripMenuItem.Name = "ReflectionToolStripMenuItem"
        Me.ReflectionToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.ReflectionToolStripMenuItem.Text = "Reflection"
        '
        'SToolStripMenuItem
        '
        Me.SToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShamrockToolStripMenuItem, Me.ShockingsnowToolStripMenuItem, Me.SilentToolStripMenuItem, Me.SmoothToolStripMenuItem, Me.SpeedToolStripMenuItem, Me.SpinnerToolStripMenuItem, Me.SpookyToolStripMenuItem})
        Me.SToolStripMenuItem.Name = "SToolStripMenuItem"
        Me.SToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.SToolStripMenuItem.Text = "S"
        '
        'ShamrockToolStripMenuItem
        '
        Me.ShamrockToolStripMenuItem.Name = "ShamrockToolStripMenuItem"
        Me.ShamrockToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShamrockToolStripMenuItem.Text = "Shamrock"
        '
        'ShockingsnowToolStripMenuItem
        '
        Me.ShockingsnowToolStripMenuItem.Name = "ShockingsnowToolStripMenuItem"
        Me.ShockingsnowToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShockingsnowToolStripMenuItem.Text = "Shockingsnow"
        '
        'SilentToolStripMenuItem
        '
        Me.SilentToolStripMenuItem.Name = "SilentToolStripMenuItem"
        Me.SilentToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SilentToolStripMenuItem.Text = "Silent"
        '
        'SmoothToolStripMenuItem
        '
        Me.SmoothToolStripMenuItem.Name = "SmoothToolStripMenuItem"
        Me.SmoothToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SmoothToolStripMenuItem.Text = "Smooth"
        '
        'SpeedToolStripMenuItem
        '
        Me.SpeedToolStripMenuItem.Name = "SpeedToolStripMenuItem"
        Me.SpeedToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SpeedToolStripMenuItem.Text = "Speed"
        '
        'SpinnerToolStripMenuItem
        '
        Me.SpinnerToolStripMenuItem.Name = "SpinnerToolStripMenuItem"
        Me.SpinnerToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SpinnerToolStripMenuItem.Text = "Spinner"
        '
        'SpookyToolStripMenuItem
        '
        Me.SpookyToolStripMenuItem.Name = "SpookyToolStripMenuItem"
        Me.SpookyToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SpookyToolStripMenuItem.Text = "Spooky"
        '
        'TToolStripMenuItem
        '
        Me.TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TechnoballsToolStripMenuItem, Me.TechnoburstToolStripMenuItem, Me.TelephoneToolStripMenuItem, Me.TravelToolStripMenuItem, Me.TriplecharToolStripMenuItem, Me.TriplezoomToolStripMenuItem, Me.TurnToolStripMenuItem})
        Me.TToolStripMenuItem.Name = "TToolStripMenuItem"
        Me.TToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.TToolStripMenuItem.Text = "T"
        '
        'TechnoballsToolStripMenuItem
        '
        Me.TechnoballsToolStripMenuItem.Name = "TechnoballsToolStripMenuItem"
        Me.TechnoballsToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TechnoballsToolStripMenuItem.Text = "Technoballs"
        '
        'TechnoburstToolStripMenuItem
        '
        Me.TechnoburstToolStripMenuItem.Name = "TechnoburstToolStripMenuItem"
        Me.TechnoburstToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TechnoburstToolStripMenuItem.Text = "Technoburst"
        '
        'TelephoneToolStripMenuItem
        '
        Me.TelephoneToolStripMenuItem.Name = "TelephoneToolStripMenuItem"
        Me.TelephoneToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TelephoneToolStripMenuItem.Text = "Telephone"
        '
        'TravelToolStripMenuItem
        '
        Me.TravelToolStripMenuItem.Name = "TravelToolStripMenuItem"
        Me.TravelToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TravelToolStripMenuItem.Text = "Travel"
        '
        'TriplecharToolStripMenuItem
        '
        Me.TriplecharToolStripMenuItem.Name = "TriplecharToolStripMenuItem"
        Me.TriplecharToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TriplecharToolStripMenuItem.Text = "Triplechar"
        '
        'TriplezoomToolStripMenuItem
        '
        Me.TriplezoomToolStripMenuItem.Name = "TriplezoomToolStripMenuItem"
        Me.TriplezoomToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TriplezoomToolStripMenuItem.Text = "Triplezoom"
        '
        'TurnToolStripMenuItem
        '
        Me.TurnToolStripMenuItem.Name = "TurnToolStripMenuItem"
        Me.TurnToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TurnToolStripMenuItem.Text = "Turn"
        '
        'UToolStripMenuItem
        '
        Me.UToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsstarsToolStripMenuItem})
        Me.UToolStripMenuItem.Name = "UToolStripMenuItem"
        Me.UToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.UToolStripMenuItem.Text = "U"
        '
        'UsstarsToolStripMenuItem
        '
        Me.UsstarsToolStripMenuItem.Name = "UsstarsToolStripMenuItem"
        Me.UsstarsToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.UsstarsToolStripMenuItem.Text = "Usstars"
        '
        'VToolStripMenuItem
        '
        Me.VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ValentinesdayToolStripMenuItem})
        Me.VToolStripMenuItem.Name = "VToolStripMenuItem"
        Me.VToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.VToolStripMenuItem.Text = "V"
        '
        'ValentinesdayToolStripMenuItem
        '
        Me.ValentinesdayToolStripMenuItem.Name = "ValentinesdayToolStripMenuItem"
        Me.ValentinesdayToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ValentinesdayToolStripMenuItem.Text = "Valentinesday"
        '
        'WToolStripMenuItem
        '
        Me.WToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WavesToolStripMenuItem, Me.WorldmapToolStripMenuItem})
        Me.WToolStripMenuItem.Name = "WToolStripMenuItem"
        Me.WToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.WToolStripMenuItem.Text = "W"
        '
        'WavesToolStripMenuItem
        '
        Me.WavesToolStripMenuItem.Name = "WavesToolStripMenuItem"
        Me.WavesToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.WavesToolStripMenuItem.Text = "Waves"
        '
        'WorldmapToolStripMenuItem
        '
        Me.WorldmapToolStripMenuItem.Name = "WorldmapToolStripMenuItem"
        Me.WorldmapToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.WorldmapToolStripMenuItem.Text = "Worldmap"
        '
        'ZToolStripMenuItem
        '
        Me.ZToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZipperToolStripMenuItem})
        Me.ZToolStripMenuItem.Name = "ZToolStripMenuItem"
        Me.ZToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.ZToolStripMenuItem.Text = "Z"
        '
        'ZipperToolStripMenuItem
        '
        Me.ZipperToolStripMenuItem.Name = "ZipperToolStripMenuItem"
        Me.ZipperToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.ZipperToolStripMenuItem.Text = "Zipper"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(699, 525)
        Me.Controls.Add(Me.my_sav_path)
        Me.Controls.Add(Me.compilensee)
        Me.Controls.Add(Me.file_tname)
        Me.Controls.Add(Me.code_txt)
        Me.Controls.Add(Me.save_btn)
        Me.Controls.Add(Me.fxprev)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bellavan FX"
        CType(Me.fxprev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
