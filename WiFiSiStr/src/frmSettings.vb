#Region "Imports"

Imports DevExpress.XtraEditors
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Threading
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Media.SystemSounds
Imports System.Net.NetworkInformation
Imports System.Management
Imports DevExpress.Utils

#End Region

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CheckEdit25 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit20 = New DevExpress.XtraEditors.CheckEdit
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.HScrollBar1 = New DevExpress.XtraEditors.HScrollBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl
        Me.Label47 = New System.Windows.Forms.Label
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.CheckedListBoxControl1 = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl25 = New DevExpress.XtraEditors.PanelControl
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit
        Me.Label43 = New System.Windows.Forms.Label
        Me.CheckEdit31 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit30 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit29 = New DevExpress.XtraEditors.CheckEdit
        Me.SimpleButton25 = New DevExpress.XtraEditors.SimpleButton
        Me.TimeEdit2 = New DevExpress.XtraEditors.TimeEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.SpinEdit4 = New DevExpress.XtraEditors.SpinEdit
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit
        Me.SimpleButton24 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton23 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton
        Me.CheckEdit28 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit27 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit26 = New DevExpress.XtraEditors.CheckEdit
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.CheckEdit24 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit23 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit22 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit21 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit19 = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl
        Me.ProgressBarControl7 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ToolTipController2 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PanelControl24 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.ProgressBarControl6 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBarControl5 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBarControl4 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBarControl3 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl
        Me.Label31 = New System.Windows.Forms.Label
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl
        Me.Label23 = New System.Windows.Forms.Label
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit
        Me.CheckEdit18 = New DevExpress.XtraEditors.CheckEdit
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit
        Me.CheckEdit17 = New DevExpress.XtraEditors.CheckEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckEdit16 = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.CheckEdit15 = New DevExpress.XtraEditors.CheckEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckEdit10 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit9 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.Label6 = New System.Windows.Forms.Label
        Me.HyperLinkEdit3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.CheckEdit14 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit11 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit12 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit13 = New DevExpress.XtraEditors.CheckEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit
        Me.HyperLinkEdit2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit5 = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.CheckEdit8 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit6 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit7 = New DevExpress.XtraEditors.CheckEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.CheckedListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl25.SuspendLayout()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.CheckEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.ProgressBarControl7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl24.SuspendLayout()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.CheckEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.HyperLinkEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.CheckEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton1.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.Location = New System.Drawing.Point(308, 5)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(194, 26)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Close"
        Me.SimpleButton1.ToolTip = "Close the settings window..."
        Me.SimpleButton1.ToolTipController = Me.ToolTipController1
        Me.SimpleButton1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton1.ToolTipTitle = "WiFi SiStr"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.Appearance.BackColor = System.Drawing.Color.SaddleBrown
        Me.ToolTipController1.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.ToolTipController1.Appearance.BorderColor = System.Drawing.Color.DarkKhaki
        Me.ToolTipController1.Appearance.ForeColor = System.Drawing.Color.Lavender
        Me.ToolTipController1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ToolTipController1.Appearance.Options.UseBackColor = True
        Me.ToolTipController1.Appearance.Options.UseBorderColor = True
        Me.ToolTipController1.Appearance.Options.UseForeColor = True
        Me.ToolTipController1.Appearance.Options.UseTextOptions = True
        Me.ToolTipController1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ToolTipController1.AppearanceTitle.ForeColor = System.Drawing.Color.Gold
        Me.ToolTipController1.AppearanceTitle.Options.UseForeColor = True
        Me.ToolTipController1.AutoPopDelay = 15000
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Olive
        Me.Label11.Location = New System.Drawing.Point(362, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 12)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "00:00:00"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTipController1.SetTitle(Me.Label11, "WiFi SiStr by TalriNo.be")
        Me.ToolTipController1.SetToolTip(Me.Label11, "Author: G. Zalrodor")
        Me.ToolTipController1.SetToolTipIconType(Me.Label11, DevExpress.Utils.ToolTipIconType.Information)
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PanelControl10.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl10.Appearance.Options.UseBackColor = True
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl10.Controls.Add(Me.Label12)
        Me.PanelControl10.Controls.Add(Me.Label13)
        Me.PanelControl10.Controls.Add(Me.Label15)
        Me.PanelControl10.Controls.Add(Me.ComboBoxEdit4)
        Me.PanelControl10.Controls.Add(Me.CheckEdit25)
        Me.PanelControl10.Controls.Add(Me.CheckEdit20)
        Me.PanelControl10.Controls.Add(Me.SimpleButton17)
        Me.PanelControl10.Controls.Add(Me.SimpleButton6)
        Me.PanelControl10.Controls.Add(Me.Label14)
        Me.PanelControl10.Enabled = False
        Me.PanelControl10.Location = New System.Drawing.Point(496, 56)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(398, 126)
        Me.PanelControl10.TabIndex = 19
        Me.PanelControl10.Text = "PanelControl10"
        Me.ToolTipController1.SetTitle(Me.PanelControl10, "WiFi SiStr - Themes Tests")
        Me.ToolTipController1.SetToolTip(Me.PanelControl10, "This is a test for themes creation")
        Me.ToolTipController1.SetToolTipIconType(Me.PanelControl10, DevExpress.Utils.ToolTipIconType.Information)
        Me.PanelControl10.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label12.Location = New System.Drawing.Point(264, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(126, 12)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "00:00:00"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTipController1.SetTitle(Me.Label12, "WiFi SiStr by TalriNo.be")
        Me.ToolTipController1.SetToolTip(Me.Label12, "Author: G. Zalrodor")
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Orange
        Me.Label13.Location = New System.Drawing.Point(152, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(232, 16)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Contact us if you want to translate WiFi SiStr..."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Crimson
        Me.Label15.Location = New System.Drawing.Point(190, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(186, 14)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Themes Test Screen"
        '
        'ComboBoxEdit4
        '
        Me.ComboBoxEdit4.EditValue = ""
        Me.ComboBoxEdit4.Location = New System.Drawing.Point(6, 82)
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        Me.ComboBoxEdit4.Properties.AllowFocused = False
        Me.ComboBoxEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit4.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit4.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit4.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit4.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit4.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit4.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit4.Size = New System.Drawing.Size(140, 22)
        Me.ComboBoxEdit4.TabIndex = 15
        Me.ComboBoxEdit4.TabStop = False
        Me.ComboBoxEdit4.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit4.ToolTipTitle = "WiFi SiStr"
        '
        'CheckEdit25
        '
        Me.CheckEdit25.EditValue = True
        Me.CheckEdit25.Enabled = False
        Me.CheckEdit25.Location = New System.Drawing.Point(198, 28)
        Me.CheckEdit25.Name = "CheckEdit25"
        Me.CheckEdit25.Properties.AllowFocused = False
        Me.CheckEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit25.Properties.Caption = "Split by date"
        Me.CheckEdit25.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit25.Size = New System.Drawing.Size(92, 22)
        Me.CheckEdit25.TabIndex = 68
        Me.CheckEdit25.TabStop = False
        Me.CheckEdit25.ToolTipController = Me.ToolTipController1
        Me.CheckEdit25.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit25.ToolTipTitle = "WiFi SiStr - Log File"
        Me.CheckEdit25.Visible = False
        '
        'CheckEdit20
        '
        Me.CheckEdit20.Enabled = False
        Me.CheckEdit20.Location = New System.Drawing.Point(198, 44)
        Me.CheckEdit20.Name = "CheckEdit20"
        Me.CheckEdit20.Properties.AllowFocused = False
        Me.CheckEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit20.Properties.Caption = "...Each second"
        Me.CheckEdit20.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit20.Size = New System.Drawing.Size(112, 22)
        Me.CheckEdit20.TabIndex = 58
        Me.CheckEdit20.TabStop = False
        Me.CheckEdit20.ToolTipController = Me.ToolTipController1
        Me.CheckEdit20.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit20.ToolTipTitle = "WiFi SiStr - Log File"
        Me.CheckEdit20.Visible = False
        '
        'SimpleButton17
        '
        Me.SimpleButton17.AllowFocus = False
        Me.SimpleButton17.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton17.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton17.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton17.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton17.Appearance.Options.UseBackColor = True
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Appearance.Options.UseForeColor = True
        Me.SimpleButton17.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton17.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton17.Enabled = False
        Me.SimpleButton17.Location = New System.Drawing.Point(196, 66)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(122, 18)
        Me.SimpleButton17.TabIndex = 64
        Me.SimpleButton17.TabStop = False
        Me.SimpleButton17.Text = "Reset Registry Logs"
        Me.SimpleButton17.ToolTipController = Me.ToolTipController1
        Me.SimpleButton17.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton17.ToolTipTitle = "WiFi SiStr - Log File"
        Me.SimpleButton17.Visible = False
        '
        'SimpleButton6
        '
        Me.SimpleButton6.AllowFocus = False
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton6.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton6.Appearance.Options.UseBackColor = True
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton6.Location = New System.Drawing.Point(76, 24)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(76, 26)
        Me.SimpleButton6.TabIndex = 20
        Me.SimpleButton6.TabStop = False
        Me.SimpleButton6.Text = "Test Button"
        Me.SimpleButton6.ToolTip = "Button for tests purpose"
        Me.SimpleButton6.ToolTipController = Me.ToolTipController1
        Me.SimpleButton6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton6.ToolTipTitle = "WiFi SiStr"
        Me.SimpleButton6.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Enabled = False
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(14, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 12)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "100%"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label14.Visible = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Enabled = False
        Me.HScrollBar1.Location = New System.Drawing.Point(276, 6)
        Me.HScrollBar1.LookAndFeel.SkinName = "Coffee"
        Me.HScrollBar1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.HScrollBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HScrollBar1.LookAndFeel.UseWindowsXPTheme = False
        Me.HScrollBar1.Maximum = 109
        Me.HScrollBar1.Minimum = 10
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(88, 22)
        Me.HScrollBar1.SmallChange = 5
        Me.HScrollBar1.TabIndex = 21
        Me.ToolTipController1.SetTitle(Me.HScrollBar1, "WiFi SiStr")
        Me.ToolTipController1.SetToolTip(Me.HScrollBar1, "Define the main screen opacity...")
        Me.ToolTipController1.SetToolTipIconType(Me.HScrollBar1, DevExpress.Utils.ToolTipIconType.Information)
        Me.HScrollBar1.Value = 100
        Me.HScrollBar1.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MintCream
        Me.Label4.Location = New System.Drawing.Point(380, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 14)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "---"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTipController1.SetTitle(Me.Label4, "WiFi SiStr")
        Me.ToolTipController1.SetToolTip(Me.Label4, "Launch WiFi SiStr history on the Internet...")
        Me.ToolTipController1.SetToolTipIconType(Me.Label4, DevExpress.Utils.ToolTipIconType.Information)
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.MintCream
        Me.Label36.Location = New System.Drawing.Point(9, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(331, 14)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "---"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTipController1.SetTitle(Me.Label36, "WiFi SiStr - News")
        Me.ToolTipController1.SetToolTip(Me.Label36, "Your last online news check...")
        Me.ToolTipController1.SetToolTipIconType(Me.Label36, DevExpress.Utils.ToolTipIconType.Information)
        '
        'Label45
        '
        Me.Label45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(2, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(115, 68)
        Me.Label45.TabIndex = 82
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipController1.SetTitle(Me.Label45, "WiFi SiStr - Sounds Alerts")
        Me.ToolTipController1.SetToolTip(Me.Label45, "Sounds Alerts Status")
        Me.ToolTipController1.SetToolTipIconType(Me.Label45, DevExpress.Utils.ToolTipIconType.Information)
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 98)
        Me.Label32.TabIndex = 47
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipController2.SetTitle(Me.Label32, "WiFi SiStr - Statistics")
        Me.ToolTipController2.SetToolTipIconType(Me.Label32, DevExpress.Utils.ToolTipIconType.Information)
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.Khaki
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl1.Controls.Add(Me.PanelControl13)
        Me.PanelControl1.Controls.Add(Me.PanelControl20)
        Me.PanelControl1.Controls.Add(Me.PanelControl11)
        Me.PanelControl1.Controls.Add(Me.PanelControl22)
        Me.PanelControl1.Controls.Add(Me.PanelControl14)
        Me.PanelControl1.Controls.Add(Me.PanelControl10)
        Me.PanelControl1.Controls.Add(Me.PanelControl16)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.PanelControl12)
        Me.PanelControl1.Controls.Add(Me.PanelControl9)
        Me.PanelControl1.Controls.Add(Me.PanelControl8)
        Me.PanelControl1.Controls.Add(Me.PanelControl7)
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(506, 390)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl13.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl13.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl13.Appearance.Options.UseBackColor = True
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl13.Controls.Add(Me.Label50)
        Me.PanelControl13.Controls.Add(Me.Label48)
        Me.PanelControl13.Controls.Add(Me.Label49)
        Me.PanelControl13.Controls.Add(Me.SpinEdit5)
        Me.PanelControl13.Location = New System.Drawing.Point(376, 132)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(124, 58)
        Me.PanelControl13.TabIndex = 27
        Me.PanelControl13.Text = "PanelControl13"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label50.Location = New System.Drawing.Point(6, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(114, 14)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "Gauge Low Limit"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Khaki
        Me.Label48.Location = New System.Drawing.Point(90, 34)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(28, 14)
        Me.Label48.TabIndex = 74
        Me.Label48.Text = "dBm"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Khaki
        Me.Label49.Location = New System.Drawing.Point(6, 34)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 14)
        Me.Label49.TabIndex = 75
        Me.Label49.Text = "Min."
        '
        'SpinEdit5
        '
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {250, 0, 0, -2147483648})
        Me.SpinEdit5.Location = New System.Drawing.Point(34, 30)
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.AllowFocused = False
        Me.SpinEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.SpinEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close, "", -1, True, True, True, DevExpress.Utils.HorzAlignment.Center, CType(Nothing, System.Drawing.Image))})
        Me.SpinEdit5.Properties.LookAndFeel.SkinName = "Coffee"
        Me.SpinEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SpinEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SpinEdit5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.SpinEdit5.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.SpinEdit5.Properties.MinValue = New Decimal(New Integer() {250, 0, 0, -2147483648})
        Me.SpinEdit5.Properties.SpinStyle = DevExpress.XtraEditors.Controls.SpinStyles.Vertical
        Me.SpinEdit5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.SpinEdit5.Size = New System.Drawing.Size(54, 22)
        
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
       
    End Sub

End Class
