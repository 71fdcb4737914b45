<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T5size As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents T4size As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents T3size As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents T2size As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents T1size As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents T5y As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents T4y As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T3y As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents T2y As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T1y As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents T5x As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T4x As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T3x As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T2x As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T1x As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents linktarget As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents linksto As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents fxprev As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents save_btn As System.Windows.Forms.Button
    Friend WithEvents back_color As System.Windows.Forms.TextBox
    Friend WithEvents text_color As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents code_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents loop_no As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents jumpsto As System.Windows.Forms.TextBox
    Friend WithEvents EffectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutumnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeetlesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlindsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoxesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BullitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButterfliesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CallingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChristmasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrossToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CybersnowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CybertalkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CybertrickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoublewaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElevatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplosionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FutureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalloweenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhotocopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowerzoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReflectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShamrockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShockingsnowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmoothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpinnerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpookyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TechnoballsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TechnoburstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelephoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TravelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TriplecharToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TriplezoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsstarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValentinesdayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WavesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorldmapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZipperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents file_tname As System.Windows.Forms.TextBox
    Friend WithEvents compilensee As System.Windows.Forms.Button
    Friend WithEvents open_sav_folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents my_sav_path As System.Windows.Forms.TextBox

End Class
