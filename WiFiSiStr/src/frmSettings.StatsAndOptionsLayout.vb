Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Management
Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel

Partial Public Class frmSettings
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		'
		'ProgressBarControl5
		'
		Me.ProgressBarControl5.ToolTipTitle = "WiFi SiStr - Statistics"
		'
		'ProgressBarControl4
		'
		Me.ProgressBarControl4.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.ProgressBarControl4.Cursor = System.Windows.Forms.Cursors.Default
		Me.ProgressBarControl4.EditValue = -150
		Me.ProgressBarControl4.Location = New System.Drawing.Point(218, 8)
		Me.ProgressBarControl4.Name = "ProgressBarControl4"
		Me.ProgressBarControl4.Properties.AllowFocused = False
		Me.ProgressBarControl4.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.ProgressBarControl4.Properties.Appearance.Options.UseBackColor = True
		Me.ProgressBarControl4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.ProgressBarControl4.Properties.EndColor = System.Drawing.Color.LightCyan
		Me.ProgressBarControl4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.ProgressBarControl4.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.ProgressBarControl4.Properties.Maximum = 0
		Me.ProgressBarControl4.Properties.Minimum = -150
		Me.ProgressBarControl4.Properties.PercentView = False
		Me.ProgressBarControl4.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Vertical
		Me.ProgressBarControl4.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Light
		Me.ProgressBarControl4.Properties.StartColor = System.Drawing.Color.SlateGray
		Me.ProgressBarControl4.Properties.Step = 1
		Me.ProgressBarControl4.Size = New System.Drawing.Size(16, 64)
		Me.ProgressBarControl4.TabIndex = 52
		Me.ProgressBarControl4.TabStop = False
		Me.ProgressBarControl4.ToolTipController = Me.ToolTipController2
		Me.ProgressBarControl4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.ProgressBarControl4.ToolTipTitle = "WiFi SiStr - Statistics"
		'
		'ProgressBarControl3
		'
		Me.ProgressBarControl3.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.ProgressBarControl3.Cursor = System.Windows.Forms.Cursors.Default
		Me.ProgressBarControl3.EditValue = -150
		Me.ProgressBarControl3.Location = New System.Drawing.Point(192, 8)
		Me.ProgressBarControl3.Name = "ProgressBarControl3"
		Me.ProgressBarControl3.Properties.AllowFocused = False
		Me.ProgressBarControl3.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.ProgressBarControl3.Properties.Appearance.Options.UseBackColor = True
		Me.ProgressBarControl3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.ProgressBarControl3.Properties.EndColor = System.Drawing.Color.LightCyan
		Me.ProgressBarControl3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.ProgressBarControl3.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.ProgressBarControl3.Properties.Maximum = 0
		Me.ProgressBarControl3.Properties.Minimum = -150
		Me.ProgressBarControl3.Properties.PercentView = False
		Me.ProgressBarControl3.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Vertical
		Me.ProgressBarControl3.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Light
		Me.ProgressBarControl3.Properties.StartColor = System.Drawing.Color.SlateGray
		Me.ProgressBarControl3.Properties.Step = 1
		Me.ProgressBarControl3.Size = New System.Drawing.Size(16, 64)
		Me.ProgressBarControl3.TabIndex = 50
		Me.ProgressBarControl3.TabStop = False
		Me.ProgressBarControl3.ToolTipController = Me.ToolTipController2
		Me.ProgressBarControl3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.ProgressBarControl3.ToolTipTitle = "WiFi SiStr - Statistics"
		'
		'ProgressBarControl2
		'
		Me.ProgressBarControl2.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)
		Me.ProgressBarControl2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ProgressBarControl2.EditValue = -150
		Me.ProgressBarControl2.Location = New System.Drawing.Point(166, 8)
		Me.ProgressBarControl2.Name = "ProgressBarControl2"
		Me.ProgressBarControl2.Properties.AllowFocused = False
		Me.ProgressBarControl2.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
		Me.ProgressBarControl2.Properties.Appearance.Options.UseBackColor = True
		Me.ProgressBarControl2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.ProgressBarControl2.Properties.EndColor = System.Drawing.Color.LightCyan
		Me.ProgressBarControl2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.ProgressBarControl2.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.ProgressBarControl2.Properties.Maximum = 0
		Me.ProgressBarControl2.Properties.Minimum = -150
		Me.ProgressBarControl2.Properties.PercentView = False
		Me.ProgressBarControl2.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Vertical
		Me.ProgressBarControl2.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Light
		Me.ProgressBarControl2.Properties.StartColor = System.Drawing.Color.SlateGray
		Me.ProgressBarControl2.Properties.Step = 1
		Me.ProgressBarControl2.Size = New System.Drawing.Size(16, 64)
		Me.ProgressBarControl2.TabIndex = 48
		Me.ProgressBarControl2.TabStop = False
		Me.ProgressBarControl2.ToolTipController = Me.ToolTipController2
		Me.ProgressBarControl2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.ProgressBarControl2.ToolTipTitle = "WiFi SiStr - Statistics"
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.Color.Transparent
		Me.Label31.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.Color.White
		Me.Label31.Location = New System.Drawing.Point(135, 76)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(25, 14)
		Me.Label31.TabIndex = 65
		Me.Label31.Text = "---"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'SimpleButton15
		'
		Me.SimpleButton15.AllowFocus = False
		Me.SimpleButton15.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.SimpleButton15.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SimpleButton15.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.SimpleButton15.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.SimpleButton15.Appearance.Options.UseBackColor = True
		Me.SimpleButton15.Appearance.Options.UseFont = True
		Me.SimpleButton15.Appearance.Options.UseForeColor = True
		Me.SimpleButton15.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.SimpleButton15.Cursor = System.Windows.Forms.Cursors.Default
		Me.SimpleButton15.Location = New System.Drawing.Point(140, 90)
		Me.SimpleButton15.Name = "SimpleButton15"
		Me.SimpleButton15.Size = New System.Drawing.Size(96, 14)
		Me.SimpleButton15.TabIndex = 56
		Me.SimpleButton15.TabStop = False
		Me.SimpleButton15.Text = "Reset Stats"
		Me.SimpleButton15.ToolTip = "Reset all recorded stastistics..."
		Me.SimpleButton15.ToolTipController = Me.ToolTipController2
		Me.SimpleButton15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.SimpleButton15.ToolTipTitle = "WiFi SiStr - Statistics"
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.Color.Transparent
		Me.Label26.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.Color.White
		Me.Label26.Location = New System.Drawing.Point(213, 76)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(25, 14)
		Me.Label26.TabIndex = 51
		Me.Label26.Text = "---"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.Transparent
		Me.Label25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.White
		Me.Label25.Location = New System.Drawing.Point(187, 76)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(25, 14)
		Me.Label25.TabIndex = 49
		Me.Label25.Text = "---"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.Color.Transparent
		Me.Label24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.ForeColor = System.Drawing.Color.White
		Me.Label24.Location = New System.Drawing.Point(161, 76)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(25, 14)
		Me.Label24.TabIndex = 47
		Me.Label24.Text = "---"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'PanelControl17
		'
		Me.PanelControl17.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.PanelControl17.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.PanelControl17.Appearance.Options.UseBackColor = True
		Me.PanelControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.PanelControl17.Controls.Add(Me.Label46)
		Me.PanelControl17.Controls.Add(Me.Label28)
		Me.PanelControl17.Controls.Add(Me.Label30)
		Me.PanelControl17.Controls.Add(Me.Label27)
		Me.PanelControl17.Controls.Add(Me.Label29)
		Me.PanelControl17.Controls.Add(Me.Label33)
		Me.PanelControl17.Location = New System.Drawing.Point(122, 6)
		Me.PanelControl17.Name = "PanelControl17"
		Me.PanelControl17.Size = New System.Drawing.Size(244, 15)
		Me.PanelControl17.TabIndex = 70
		'
		'Label46
		'
		Me.Label46.BackColor = System.Drawing.Color.Transparent
		Me.Label46.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.Color.White
		Me.Label46.Location = New System.Drawing.Point(154, 2)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(14, 14)
		Me.Label46.TabIndex = 72
		Me.Label46.Text = "L"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.Color.Transparent
		Me.Label28.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.Color.White
		Me.Label28.Location = New System.Drawing.Point(188, 2)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(25, 14)
		Me.Label28.TabIndex = 54
		Me.Label28.Text = "-"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.Color.Transparent
		Me.Label27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.White
		Me.Label27.Location = New System.Drawing.Point(214, 2)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(25, 14)
		Me.Label27.TabIndex = 55
		Me.Label27.Text = "+"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.Transparent
		Me.Label33.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.Color.White
		Me.Label33.Location = New System.Drawing.Point(14, 2)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(107, 14)
		Me.Label33.TabIndex = 71
		Me.Label33.Text = "Status"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'PanelControl16
		'
		Me.PanelControl16.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.PanelControl16.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.PanelControl16.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.PanelControl16.Appearance.Options.UseBackColor = True
		Me.PanelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.PanelControl16.Controls.Add(Me.SimpleButton5)
		Me.PanelControl16.Controls.Add(Me.SimpleButton11)
		Me.PanelControl16.Location = New System.Drawing.Point(376, 194)
		Me.PanelControl16.Name = "PanelControl16"
		Me.PanelControl16.Size = New System.Drawing.Size(124, 50)
		Me.PanelControl16.TabIndex = 24
		Me.PanelControl16.Text = "PanelControl16"
		'
		'SimpleButton5
		'
		Me.SimpleButton5.AllowFocus = False
		Me.SimpleButton5.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.SimpleButton5.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.SimpleButton5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.SimpleButton5.Appearance.Options.UseBackColor = True
		Me.SimpleButton5.Appearance.Options.UseFont = True
		Me.SimpleButton5.Appearance.Options.UseForeColor = True
		Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.SimpleButton5.Location = New System.Drawing.Point(4, 4)
		Me.SimpleButton5.Name = "SimpleButton5"
		Me.SimpleButton5.Size = New System.Drawing.Size(116, 20)
		Me.SimpleButton5.TabIndex = 14
		Me.SimpleButton5.TabStop = False
		Me.SimpleButton5.Text = "Help"
		Me.SimpleButton5.ToolTip = "Launch the Help file (in English only)"
		Me.SimpleButton5.ToolTipController = Me.ToolTipController1
		Me.SimpleButton5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.SimpleButton5.ToolTipTitle = "WiFi SiStr"
		'
		'SimpleButton11
		'
		Me.SimpleButton11.AllowFocus = False
		Me.SimpleButton11.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.SimpleButton11.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.SimpleButton11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.SimpleButton11.Appearance.Options.UseBackColor = True
		Me.SimpleButton11.Appearance.Options.UseFont = True
		Me.SimpleButton11.Appearance.Options.UseForeColor = True
		Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.SimpleButton11.Location = New System.Drawing.Point(4, 26)
		Me.SimpleButton11.Name = "SimpleButton11"
		Me.SimpleButton11.Size = New System.Drawing.Size(116, 20)
		Me.SimpleButton11.TabIndex = 15
		Me.SimpleButton11.TabStop = False
		Me.SimpleButton11.Text = "Advanced #1"
		Me.SimpleButton11.ToolTip = "Launch the Advanced Settings #1 (in English only)"
		Me.SimpleButton11.ToolTipController = Me.ToolTipController1
		Me.SimpleButton11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.SimpleButton11.ToolTipTitle = "WiFi SiStr"
		'
		'PanelControl12
		'
		Me.PanelControl12.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.PanelControl12.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.PanelControl12.Appearance.Options.UseBackColor = True
		Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.PanelControl12.Controls.Add(Me.HScrollBar1)
		Me.PanelControl12.Controls.Add(Me.Label23)
		Me.PanelControl12.Controls.Add(Me.SpinEdit2)
		Me.PanelControl12.Controls.Add(Me.CheckEdit18)
		Me.PanelControl12.Controls.Add(Me.SpinEdit1)
		Me.PanelControl12.Controls.Add(Me.CheckEdit17)
		Me.PanelControl12.Controls.Add(Me.Label18)
		Me.PanelControl12.Controls.Add(Me.Label16)
		Me.PanelControl12.Controls.Add(Me.CheckEdit16)
		Me.PanelControl12.Location = New System.Drawing.Point(6, 68)
		Me.PanelControl12.Name = "PanelControl12"
		Me.PanelControl12.Size = New System.Drawing.Size(368, 60)
		Me.PanelControl12.TabIndex = 22
		Me.PanelControl12.Text = "PanelControl12"
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.BackColor = System.Drawing.Color.Transparent
		Me.Label23.Location = New System.Drawing.Point(274, 36)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(20, 17)
		Me.Label23.TabIndex = 26
		Me.Label23.Text = "sec"
		'
		'SpinEdit2
		'
		Me.SpinEdit2.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
		Me.SpinEdit2.Location = New System.Drawing.Point(298, 32)
		Me.SpinEdit2.Name = "SpinEdit2"
		Me.SpinEdit2.Properties.AllowFocused = False
		Me.SpinEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Beige
		Me.SpinEdit2.Properties.Appearance.Options.UseBackColor = True
		Me.SpinEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
		Me.SpinEdit2.Properties.LookAndFeel.SkinName = "Coffee"
		Me.SpinEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.SpinEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.SpinEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.SpinEdit2.Properties.MaxValue = New Decimal(New Integer() {30, 0, 0, 0})
		Me.SpinEdit2.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
		Me.SpinEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
		Me.SpinEdit2.Size = New System.Drawing.Size(66, 22)
		Me.SpinEdit2.TabIndex = 25
		Me.SpinEdit2.TabStop = False
		Me.SpinEdit2.ToolTip = "Define the opacity delay (in sec.).."
		Me.SpinEdit2.ToolTipController = Me.ToolTipController1
		Me.SpinEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.SpinEdit2.ToolTipTitle = "WiFi SiStr"
		'
		'CheckEdit18
		'
		Me.CheckEdit18.EditValue = True
		Me.CheckEdit18.Location = New System.Drawing.Point(104, 32)
		Me.CheckEdit18.Name = "CheckEdit18"
		Me.CheckEdit18.Properties.AllowFocused = False
		Me.CheckEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.CheckEdit18.Properties.Appearance.Options.UseForeColor = True
		Me.CheckEdit18.Properties.Caption = "Opaque on hover"
		Me.CheckEdit18.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
		Me.CheckEdit18.Size = New System.Drawing.Size(162, 22)
		Me.CheckEdit18.TabIndex = 24
		Me.CheckEdit18.TabStop = False
		Me.CheckEdit18.ToolTip = "Disable transparency on hover..."
		Me.CheckEdit18.ToolTipController = Me.ToolTipController1
		Me.CheckEdit18.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.CheckEdit18.ToolTipTitle = "WiFi SiStr"
		'
		'SpinEdit1
		'
		Me.SpinEdit1.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
		Me.SpinEdit1.Location = New System.Drawing.Point(298, 6)
		Me.SpinEdit1.Name = "SpinEdit1"
		Me.SpinEdit1.Properties.AllowFocused = False
		Me.SpinEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Beige
		Me.SpinEdit1.Properties.Appearance.Options.UseBackColor = True
		Me.SpinEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
		Me.SpinEdit1.Properties.Increment = New Decimal(New Integer() {5, 0, 0, 0})
		Me.SpinEdit1.Properties.LookAndFeel.SkinName = "Coffee"
		Me.SpinEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.SpinEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.SpinEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
		Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
		Me.SpinEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
		Me.SpinEdit1.Size = New System.Drawing.Size(66, 22)
		Me.SpinEdit1.TabIndex = 23
		Me.SpinEdit1.TabStop = False
		Me.SpinEdit1.ToolTip = "Define the main screen opacity..."
		Me.SpinEdit1.ToolTipController = Me.ToolTipController1
		Me.SpinEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.SpinEdit1.ToolTipTitle = "WiFi SiStr"
		'
		'CheckEdit17
		'
		Me.CheckEdit17.EditValue = True
		Me.CheckEdit17.Location = New System.Drawing.Point(104, 6)
		Me.CheckEdit17.Name = "CheckEdit17"
		Me.CheckEdit17.Properties.AllowFocused = False
		Me.CheckEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.CheckEdit17.Properties.Appearance.Options.UseForeColor = True
		Me.CheckEdit17.Properties.Caption = "Define"
		Me.CheckEdit17.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
		Me.CheckEdit17.Size = New System.Drawing.Size(88, 22)
		Me.CheckEdit17.TabIndex = 11
		Me.CheckEdit17.TabStop = False
		Me.CheckEdit17.ToolTip = "Use a defined main screen opacity..."
		Me.CheckEdit17.ToolTipController = Me.ToolTipController1
		Me.CheckEdit17.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.CheckEdit17.ToolTipTitle = "WiFi SiStr"
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.Location = New System.Drawing.Point(280, 10)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(15, 17)
		Me.Label18.TabIndex = 15
		Me.Label18.Text = "%"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.Color.SaddleBrown
		Me.Label16.Location = New System.Drawing.Point(6, 10)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(96, 14)
		Me.Label16.TabIndex = 12
		Me.Label16.Text = "Opacity"
		'
		'CheckEdit16
		'
		Me.CheckEdit16.EditValue = True
		Me.CheckEdit16.Location = New System.Drawing.Point(190, 6)
		Me.CheckEdit16.Name = "CheckEdit16"
		Me.CheckEdit16.Properties.AllowFocused = False
		Me.CheckEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.CheckEdit16.Properties.Appearance.Options.UseForeColor = True
		Me.CheckEdit16.Properties.Caption = "Slider"
		Me.CheckEdit16.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
		Me.CheckEdit16.Size = New System.Drawing.Size(88, 22)
		Me.CheckEdit16.TabIndex = 13
		Me.CheckEdit16.TabStop = False
		Me.CheckEdit16.ToolTip = "Use a slider instead of spin buttons..."
		Me.CheckEdit16.ToolTipController = Me.ToolTipController1
		Me.CheckEdit16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.CheckEdit16.ToolTipTitle = "WiFi SiStr"
		'
		'PanelControl9
		'
		Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.PanelControl9.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.PanelControl9.Appearance.Options.UseBackColor = True
		Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.PanelControl9.Controls.Add(Me.PanelControl18)
		Me.PanelControl9.Controls.Add(Me.SimpleButton4)
		Me.PanelControl9.Controls.Add(Me.ComboBoxEdit3)
		Me.PanelControl9.Controls.Add(Me.ComboBoxEdit2)
		Me.PanelControl9.Controls.Add(Me.Label10)
		Me.PanelControl9.Controls.Add(Me.Label8)
		Me.PanelControl9.Location = New System.Drawing.Point(6, 132)
		Me.PanelControl9.Name = "PanelControl9"
		Me.PanelControl9.Size = New System.Drawing.Size(368, 58)
		Me.PanelControl9.TabIndex = 18
		Me.PanelControl9.Text = "PanelControl9"
		'
		'PanelControl18
		'
		Me.PanelControl18.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.PanelControl18.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.PanelControl18.Appearance.Options.UseBackColor = True
		Me.PanelControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.PanelControl18.Controls.Add(Me.ProgressBarControl1)
		Me.PanelControl18.Location = New System.Drawing.Point(122, 30)
		Me.PanelControl18.Name = "PanelControl18"
		Me.PanelControl18.Size = New System.Drawing.Size(86, 22)
		Me.PanelControl18.TabIndex = 71
		'
		'ProgressBarControl1
		'
		Me.ProgressBarControl1.Cursor = System.Windows.Forms.Cursors.Default
		Me.ProgressBarControl1.EditValue = 100
		Me.ProgressBarControl1.Location = New System.Drawing.Point(2, 2)
		Me.ProgressBarControl1.Name = "ProgressBarControl1"
		Me.ProgressBarControl1.Properties.AllowFocused = False
		Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.Black
		Me.ProgressBarControl1.Properties.Appearance.Options.UseBackColor = True
		Me.ProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.ProgressBarControl1.Properties.EndColor = System.Drawing.Color.Khaki
		Me.ProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.ProgressBarControl1.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.ProgressBarControl1.Properties.PercentView = False
		Me.ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Light
		Me.ProgressBarControl1.Properties.StartColor = System.Drawing.Color.Black
		Me.ProgressBarControl1.Properties.Step = 1
		Me.ProgressBarControl1.Size = New System.Drawing.Size(82, 18)
		Me.ProgressBarControl1.TabIndex = 19
		Me.ProgressBarControl1.TabStop = False
		'
		'SimpleButton4
		'
		Me.SimpleButton4.AllowFocus = False
		Me.SimpleButton4.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.SimpleButton4.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.SimpleButton4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.SimpleButton4.Appearance.Options.UseBackColor = True
		Me.SimpleButton4.Appearance.Options.UseForeColor = True
		Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Default
		Me.SimpleButton4.Location = New System.Drawing.Point(122, 6)
		Me.SimpleButton4.Name = "SimpleButton4"
		Me.SimpleButton4.Size = New System.Drawing.Size(86, 22)
		Me.SimpleButton4.TabIndex = 20
		Me.SimpleButton4.TabStop = False
		Me.SimpleButton4.Text = "Theme"
		Me.SimpleButton4.ToolTip = "Colors"
		Me.SimpleButton4.ToolTipController = Me.ToolTipController1
		Me.SimpleButton4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.SimpleButton4.ToolTipTitle = "WiFi SiStr"
		'
		'ComboBoxEdit3
		'
		Me.ComboBoxEdit3.EditValue = ""
		Me.ComboBoxEdit3.Location = New System.Drawing.Point(210, 30)
		Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
		Me.ComboBoxEdit3.Properties.AllowFocused = False
		Me.ComboBoxEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Beige
		Me.ComboBoxEdit3.Properties.Appearance.Options.UseBackColor = True
		Me.ComboBoxEdit3.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
		Me.ComboBoxEdit3.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
		Me.ComboBoxEdit3.Properties.AppearanceDropDown.Options.UseBackColor = True
		Me.ComboBoxEdit3.Properties.AppearanceDropDown.Options.UseForeColor = True
		Me.ComboBoxEdit3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
		Me.ComboBoxEdit3.Properties.AppearanceFocused.Options.UseForeColor = True
		Me.ComboBoxEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.ComboBoxEdit3.Properties.Items.AddRange(New Object() {"Broken", "Solid"})
		Me.ComboBoxEdit3.Properties.LookAndFeel.SkinName = "Coffee"
		Me.ComboBoxEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.ComboBoxEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.ComboBoxEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.ComboBoxEdit3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
		Me.ComboBoxEdit3.Size = New System.Drawing.Size(154, 22)
		Me.ComboBoxEdit3.TabIndex = 18
		Me.ComboBoxEdit3.TabStop = False
		'
		'ComboBoxEdit2
		'
		Me.ComboBoxEdit2.EditValue = ""
		Me.ComboBoxEdit2.Location = New System.Drawing.Point(210, 6)
		Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
		Me.ComboBoxEdit2.Properties.AllowFocused = False
		Me.ComboBoxEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Beige
		Me.ComboBoxEdit2.Properties.Appearance.Options.UseBackColor = True
		Me.ComboBoxEdit2.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
		Me.ComboBoxEdit2.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
		Me.ComboBoxEdit2.Properties.AppearanceDropDown.Options.UseBackColor = True
		Me.ComboBoxEdit2.Properties.AppearanceDropDown.Options.UseForeColor = True
		Me.ComboBoxEdit2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
		Me.ComboBoxEdit2.Properties.AppearanceFocused.Options.UseForeColor = True
		Me.ComboBoxEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"WiFi SiStr", "Da Vinci", "Salvador Dali", "Picasso", "Cousteau", "Demi Moore", "U2", "Faithless", "Marilyn Manson", "kilimandjaro", "Sore Der", "WiFi SiStr User"})
		Me.ComboBoxEdit2.Properties.LookAndFeel.SkinName = "Coffee"
		Me.ComboBoxEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
		Me.ComboBoxEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.ComboBoxEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
		Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
		Me.ComboBoxEdit2.Size = New System.Drawing.Size(154, 22)
		Me.ComboBoxEdit2.TabIndex = 16
		Me.ComboBoxEdit2.TabStop = False
		Me.ComboBoxEdit2.ToolTipController = Me.ToolTipController1
		Me.ComboBoxEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.ComboBoxEdit2.ToolTipTitle = "WiFi SiStr"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.SaddleBrown
		Me.Label10.Location = New System.Drawing.Point(6, 36)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(110, 14)
		Me.Label10.TabIndex = 17
		Me.Label10.Text = "Style"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.SaddleBrown
		Me.Label8.Location = New System.Drawing.Point(6, 12)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(112, 14)
		Me.Label8.TabIndex = 10
		Me.Label8.Text = "Theme"
		'
		'PanelControl8
		'
		Me.PanelControl8.Appearance.BackColor = System.Drawing.Color.Khaki
		Me.PanelControl8.Appearance.BackColor2 = System.Drawing.Color.Black
		Me.PanelControl8.Appearance.Options.UseBackColor = True
		Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.PanelControl8.Controls.Add(Me.CheckEdit15)
		Me.PanelControl8.Controls.Add(Me.Label9)
		Me.PanelControl8.Controls.Add(Me.CheckEdit10)
		Me.PanelControl8.Controls.Add(Me.CheckEdit9)
		Me.PanelControl8.Controls.Add(Me.CheckEdit1)
		Me.PanelControl8.Location = New System.Drawing.Point(6, 304)
		Me.PanelControl8.Name = "PanelControl8"
		Me.PanelControl8.Size = New System.Drawing.Size(494, 50)
		Me.PanelControl8.TabIndex = 17
		Me.PanelControl8.Text = "PanelControl8"
		'
		'CheckEdit15
		'
		Me.CheckEdit15.EditValue = True
		Me.CheckEdit15.Location = New System.Drawing.Point(136, 24)
		Me.CheckEdit15.Name = "CheckEdit15"
		Me.CheckEdit15.Properties.AllowFocused = False
		Me.CheckEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
		Me.CheckEdit15.Properties.Appearance.Options.UseForeColor = True
		Me.CheckEdit15.Properties.Caption = "Check Updates"
		Me.CheckEdit15.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
		Me.CheckEdit15.Size = New System.Drawing.Size(164, 22)
		Me.CheckEdit15.TabIndex = 13
		Me.CheckEdit15.TabStop = False
		Me.CheckEdit15.ToolTip = "Check for Updates Online..."
		Me.CheckEdit15.ToolTipController = Me.ToolTipController1
		Me.CheckEdit15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
		Me.CheckEdit15.ToolTipTitle = "WiFi SiStr"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.SaddleBrown
		Me.Label9.Location = New System.Drawing.Point(6, 6)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(114, 14)
		Me.Label9.TabIndex = 12
		Me.Label9.Text = "Settings"
		'
		'CheckEdit10
		'
		Me.CheckEdit10.EditValue = True
	End Sub

#End Region

End Class
