Imports System.Management
Imports DevExpress
Imports Microsoft.Win32

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form3))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.ComboBoxEdit10 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxEdit9 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBoxEdit8 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit7 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit6 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ColorEdit15 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit14 = New DevExpress.XtraEditors.ColorEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ColorEdit10 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit11 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit12 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit5 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit4 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit3 = New DevExpress.XtraEditors.ColorEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorEdit9 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit2 = New DevExpress.XtraEditors.ColorEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColorEdit8 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit7 = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorEdit6 = New DevExpress.XtraEditors.ColorEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ColorEdit1 = New DevExpress.XtraEditors.ColorEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.Location = New System.Drawing.Point(290, 506)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(138, 24)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "OK"
        Me.SimpleButton1.ToolTip = "Close the user settings"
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
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(54, 516)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(186, 12)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Version"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTipController1.SetTitle(Me.Label4, "WiFi SiStr")
        Me.ToolTipController1.SetToolTip(Me.Label4, "Launch WiFi SiStr history on the Internet...")
        Me.ToolTipController1.SetToolTipIconType(Me.Label4, DevExpress.Utils.ToolTipIconType.Information)
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.CheckEdit3)
        Me.PanelControl1.Controls.Add(Me.ProgressBarControl1)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit10)
        Me.PanelControl1.Controls.Add(Me.SimpleButton6)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.Label12)
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit9)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit8)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit7)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit5)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit6)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit2)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit4)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit3)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.Label9)
        Me.PanelControl1.Controls.Add(Me.Label8)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.ColorEdit15)
        Me.PanelControl1.Controls.Add(Me.ColorEdit14)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.ColorEdit10)
        Me.PanelControl1.Controls.Add(Me.ColorEdit11)
        Me.PanelControl1.Controls.Add(Me.ColorEdit12)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.ColorEdit5)
        Me.PanelControl1.Controls.Add(Me.ColorEdit4)
        Me.PanelControl1.Controls.Add(Me.ColorEdit3)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.ColorEdit9)
        Me.PanelControl1.Controls.Add(Me.ColorEdit2)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.ColorEdit8)
        Me.PanelControl1.Controls.Add(Me.ColorEdit7)
        Me.PanelControl1.Controls.Add(Me.ColorEdit6)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(434, 536)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(154, 300)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 14)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Progress Bar Style"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Location = New System.Drawing.Point(288, 322)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.AllowFocused = False
        Me.CheckEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CheckEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit3.Properties.Caption = "Include"
        Me.CheckEdit3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style4
        Me.CheckEdit3.Size = New System.Drawing.Size(62, 22)
        Me.CheckEdit3.TabIndex = 48
        Me.CheckEdit3.TabStop = False
        Me.CheckEdit3.ToolTip = "Include selected style to saved theme"
        Me.CheckEdit3.ToolTipController = Me.ToolTipController1
        Me.CheckEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit3.ToolTipTitle = "WiFi SiStr"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProgressBarControl1.EditValue = 100
        Me.ProgressBarControl1.Location = New System.Drawing.Point(352, 322)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.AllowFocused = False
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.ProgressBarControl1.Properties.Appearance.Options.UseBackColor = True
        Me.ProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ProgressBarControl1.Properties.EndColor = System.Drawing.Color.Khaki
        Me.ProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ProgressBarControl1.Properties.PercentView = False
        Me.ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.ProgressBarControl1.Properties.StartColor = System.Drawing.Color.Black
        Me.ProgressBarControl1.Properties.Step = 1
        Me.ProgressBarControl1.Size = New System.Drawing.Size(76, 22)
        Me.ProgressBarControl1.TabIndex = 47
        Me.ProgressBarControl1.TabStop = False
        '
        'ComboBoxEdit10
        '
        Me.ComboBoxEdit10.EditValue = ""
        Me.ComboBoxEdit10.Location = New System.Drawing.Point(148, 322)
        Me.ComboBoxEdit10.Name = "ComboBoxEdit10"
        Me.ComboBoxEdit10.Properties.AllowFocused = False
        Me.ComboBoxEdit10.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit10.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit10.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit10.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit10.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit10.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit10.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit10.Properties.Items.AddRange(New Object() {"Solid", "Broken"})
        Me.ComboBoxEdit10.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit10.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit10.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit10.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit10.TabIndex = 46
        Me.ComboBoxEdit10.TabStop = False
        Me.ComboBoxEdit10.ToolTip = "Progress Bar Style Selector"
        Me.ComboBoxEdit10.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit10.ToolTipTitle = "WiFi SiStr"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.AllowFocus = False
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton6.Location = New System.Drawing.Point(290, 476)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(138, 24)
        Me.SimpleButton6.TabIndex = 45
        Me.SimpleButton6.TabStop = False
        Me.SimpleButton6.Text = "Full Reset and Delete"
        Me.SimpleButton6.ToolTip = "Delete all saved user themes and Reset to default settings"
        Me.SimpleButton6.ToolTipController = Me.ToolTipController1
        Me.SimpleButton6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SimpleButton6.ToolTipTitle = "WiFi SiStr"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(114, 454)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 12)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Made by TalriNo.be  -"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextEdit1
        '
        Me.TextEdit1.CausesValidation = False
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.Location = New System.Drawing.Point(6, 404)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.AllowFocused = False
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit1.Properties.LookAndFeel.SkinName = "Coffee"
        Me.TextEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TextEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TextEdit1.Properties.Mask.ShowPlaceHolders = False
        Me.TextEdit1.Properties.MaxLength = 50
        Me.TextEdit1.Properties.ValidateOnEnterKey = True
        Me.TextEdit1.Size = New System.Drawing.Size(342, 22)
        Me.TextEdit1.TabIndex = 43
        Me.TextEdit1.TabStop = False
        Me.TextEdit1.ToolTip = "Enter the Theme's Name to create here"
        Me.TextEdit1.ToolTipController = Me.ToolTipController1
        Me.TextEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TextEdit1.ToolTipTitle = "WiFi SiStr"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(208, 454)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 12)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "This program is freeware"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.AllowFocus = False
        Me.SimpleButton5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton5.Enabled = False
        Me.SimpleButton5.Location = New System.Drawing.Point(352, 376)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(76, 22)
        Me.SimpleButton5.TabIndex = 40
        Me.SimpleButton5.TabStop = False
        Me.SimpleButton5.Text = "Delete"
        Me.SimpleButton5.ToolTip = "Delete the selected theme"
        Me.SimpleButton5.ToolTipController = Me.ToolTipController1
        Me.SimpleButton5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton5.ToolTipTitle = "WiFi SiStr"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.AllowFocus = False
        Me.SimpleButton4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton4.Enabled = False
        Me.SimpleButton4.Location = New System.Drawing.Point(352, 404)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(76, 22)
        Me.SimpleButton4.TabIndex = 39
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Text = "Save"
        Me.SimpleButton4.ToolTip = "Save the actual theme as..."
        Me.SimpleButton4.ToolTipController = Me.ToolTipController1
        Me.SimpleButton4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton4.ToolTipTitle = "WiFi SiStr"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(90, 358)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(254, 14)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Save(d) User Themes Options"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBoxEdit9
        '
        Me.ComboBoxEdit9.EditValue = ""
        Me.ComboBoxEdit9.Location = New System.Drawing.Point(6, 376)
        Me.ComboBoxEdit9.Name = "ComboBoxEdit9"
        Me.ComboBoxEdit9.Properties.AllowFocused = False
        Me.ComboBoxEdit9.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit9.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit9.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit9.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit9.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit9.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit9.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit9.Properties.MaxLength = 30
        Me.ComboBoxEdit9.Properties.Sorted = True
        Me.ComboBoxEdit9.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit9.Size = New System.Drawing.Size(342, 22)
        Me.ComboBoxEdit9.TabIndex = 37
        Me.ComboBoxEdit9.TabStop = False
        Me.ComboBoxEdit9.ToolTip = "Saved user defined themes."
        Me.ComboBoxEdit9.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit9.ToolTipTitle = "WiFi SiStr"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.AllowFocus = False
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.Location = New System.Drawing.Point(148, 476)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(138, 24)
        Me.SimpleButton3.TabIndex = 36
        Me.SimpleButton3.TabStop = False
        Me.SimpleButton3.Text = "Reset User Gradients"
        Me.SimpleButton3.ToolTip = "Reset to default gradient modes"
        Me.SimpleButton3.ToolTipController = Me.ToolTipController1
        Me.SimpleButton3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton3.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit8
        '
        Me.ComboBoxEdit8.EditValue = ""
        Me.ComboBoxEdit8.Location = New System.Drawing.Point(6, 322)
        Me.ComboBoxEdit8.Name = "ComboBoxEdit8"
        Me.ComboBoxEdit8.Properties.AllowFocused = False
        Me.ComboBoxEdit8.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit8.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit8.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit8.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit8.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit8.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit8.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit8.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit8.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit8.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit8.TabIndex = 35
        Me.ComboBoxEdit8.TabStop = False
        Me.ComboBoxEdit8.ToolTip = "Main Panel 3 Gradient Mode"
        Me.ComboBoxEdit8.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit8.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit7
        '
        Me.ComboBoxEdit7.EditValue = ""
        Me.ComboBoxEdit7.Location = New System.Drawing.Point(290, 266)
        Me.ComboBoxEdit7.Name = "ComboBoxEdit7"
        Me.ComboBoxEdit7.Properties.AllowFocused = False
        Me.ComboBoxEdit7.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit7.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit7.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit7.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit7.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit7.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit7.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit7.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit7.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit7.TabIndex = 34
        Me.ComboBoxEdit7.TabStop = False
        Me.ComboBoxEdit7.ToolTip = "Tips Gradient Mode"
        Me.ComboBoxEdit7.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit7.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit5
        '
        Me.ComboBoxEdit5.EditValue = ""
        Me.ComboBoxEdit5.Location = New System.Drawing.Point(6, 238)
        Me.ComboBoxEdit5.Name = "ComboBoxEdit5"
        Me.ComboBoxEdit5.Properties.AllowFocused = False
        Me.ComboBoxEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit5.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit5.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit5.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit5.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit5.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit5.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit5.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit5.TabIndex = 33
        Me.ComboBoxEdit5.TabStop = False
        Me.ComboBoxEdit5.ToolTip = "Main Display Gradient Mode"
        Me.ComboBoxEdit5.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit5.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit6
        '
        Me.ComboBoxEdit6.EditValue = ""
        Me.ComboBoxEdit6.Location = New System.Drawing.Point(290, 238)
        Me.ComboBoxEdit6.Name = "ComboBoxEdit6"
        Me.ComboBoxEdit6.Properties.AllowFocused = False
        Me.ComboBoxEdit6.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit6.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit6.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit6.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit6.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit6.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit6.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit6.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit6.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit6.TabIndex = 32
        Me.ComboBoxEdit6.TabStop = False
        Me.ComboBoxEdit6.ToolTip = "Buttons Gradient Mode"
        Me.ComboBoxEdit6.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit6.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.EditValue = ""
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(148, 266)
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
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit2.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit2.TabIndex = 31
        Me.ComboBoxEdit2.TabStop = False
        Me.ComboBoxEdit2.ToolTip = "Sub Panels 2 Gradient Mode"
        Me.ComboBoxEdit2.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit2.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit4
        '
        Me.ComboBoxEdit4.EditValue = ""
        Me.ComboBoxEdit4.Location = New System.Drawing.Point(148, 238)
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
        Me.ComboBoxEdit4.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit4.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit4.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit4.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit4.TabIndex = 30
        Me.ComboBoxEdit4.TabStop = False
        Me.ComboBoxEdit4.ToolTip = "Sub Panels 1 Gradient Mode"
        Me.ComboBoxEdit4.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit4.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = ""
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(6, 294)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.AllowFocused = False
        Me.ComboBoxEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.Beige
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.Options.UseForeColor = True
        Me.ComboBoxEdit1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEdit1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.ComboBoxEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit1.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit1.TabIndex = 29
        Me.ComboBoxEdit1.TabStop = False
        Me.ComboBoxEdit1.ToolTip = "Main Panel 2 Gradient Mode"
        Me.ComboBoxEdit1.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit1.ToolTipTitle = "WiFi SiStr"
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.EditValue = ""
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(6, 266)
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
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit3.Properties.Items.AddRange(New Object() {"Horizontal", "Vertical", "ForwardDiagonal", "BackwardDiagonal"})
        Me.ComboBoxEdit3.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(138, 22)
        Me.ComboBoxEdit3.TabIndex = 28
        Me.ComboBoxEdit3.TabStop = False
        Me.ComboBoxEdit3.ToolTip = "Main Panel 1 Gradient Mode"
        Me.ComboBoxEdit3.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit3.ToolTipTitle = "WiFi SiStr"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(296, 220)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 14)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Buttons and Tips"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(154, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 14)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Sub Panels"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 14)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Main Panels"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AllowFocus = False
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.Location = New System.Drawing.Point(6, 476)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(138, 24)
        Me.SimpleButton2.TabIndex = 15
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Text = "Reset User Colors"
        Me.SimpleButton2.ToolTip = "Reset to default colors"
        Me.SimpleButton2.ToolTipController = Me.ToolTipController1
        Me.SimpleButton2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton2.ToolTipTitle = "WiFi SiStr"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(100, 438)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(235, 12)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "These advanced settings are available in English only"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(154, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 14)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Tips Text"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ColorEdit15
        '
        Me.ColorEdit15.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit15.Location = New System.Drawing.Point(148, 132)
        Me.ColorEdit15.Name = "ColorEdit15"
        Me.ColorEdit15.Properties.AllowFocused = False
        Me.ColorEdit15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit15.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit15.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit15.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit15.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit15.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit15.TabIndex = 22
        Me.ColorEdit15.TabStop = False
        Me.ColorEdit15.ToolTip = "Tips Title Color"
        Me.ColorEdit15.ToolTipController = Me.ToolTipController1
        Me.ColorEdit15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit15.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit14
        '
        Me.ColorEdit14.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit14.Location = New System.Drawing.Point(148, 158)
        Me.ColorEdit14.Name = "ColorEdit14"
        Me.ColorEdit14.Properties.AllowFocused = False
        Me.ColorEdit14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit14.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit14.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit14.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit14.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit14.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit14.TabIndex = 21
        Me.ColorEdit14.TabStop = False
        Me.ColorEdit14.ToolTip = "Tips Description Color"
        Me.ColorEdit14.ToolTipController = Me.ToolTipController1
        Me.ColorEdit14.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit14.ToolTipTitle = "WiFi SiStr"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 14)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Tips Background"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ColorEdit10
        '
        Me.ColorEdit10.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit10.Location = New System.Drawing.Point(6, 132)
        Me.ColorEdit10.Name = "ColorEdit10"
        Me.ColorEdit10.Properties.AllowFocused = False
        Me.ColorEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit10.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit10.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit10.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit10.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit10.TabIndex = 18
        Me.ColorEdit10.TabStop = False
        Me.ColorEdit10.ToolTip = "Tips Background Start Color"
        Me.ColorEdit10.ToolTipController = Me.ToolTipController1
        Me.ColorEdit10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit10.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit11
        '
        Me.ColorEdit11.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit11.Location = New System.Drawing.Point(6, 158)
        Me.ColorEdit11.Name = "ColorEdit11"
        Me.ColorEdit11.Properties.AllowFocused = False
        Me.ColorEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit11.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit11.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit11.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit11.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit11.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit11.TabIndex = 17
        Me.ColorEdit11.TabStop = False
        Me.ColorEdit11.ToolTip = "Tips Background End Color"
        Me.ColorEdit11.ToolTipController = Me.ToolTipController1
        Me.ColorEdit11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit11.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit12
        '
        Me.ColorEdit12.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit12.Location = New System.Drawing.Point(6, 184)
        Me.ColorEdit12.Name = "ColorEdit12"
        Me.ColorEdit12.Properties.AllowFocused = False
        Me.ColorEdit12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit12.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit12.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit12.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit12.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit12.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit12.TabIndex = 16
        Me.ColorEdit12.TabStop = False
        Me.ColorEdit12.ToolTip = "Tips Border Color"
        Me.ColorEdit12.ToolTipController = Me.ToolTipController1
        Me.ColorEdit12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit12.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit5
        '
        Me.ColorEdit5.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit5.Location = New System.Drawing.Point(148, 78)
        Me.ColorEdit5.Name = "ColorEdit5"
        Me.ColorEdit5.Properties.AllowFocused = False
        Me.ColorEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit5.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit5.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit5.TabIndex = 6
        Me.ColorEdit5.TabStop = False
        Me.ColorEdit5.ToolTip = "Time and Version Labels Color"
        Me.ColorEdit5.ToolTipController = Me.ToolTipController1
        Me.ColorEdit5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit5.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit4
        '
        Me.ColorEdit4.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit4.Location = New System.Drawing.Point(148, 52)
        Me.ColorEdit4.Name = "ColorEdit4"
        Me.ColorEdit4.Properties.AllowFocused = False
        Me.ColorEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit4.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit4.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit4.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit4.TabIndex = 5
        Me.ColorEdit4.TabStop = False
        Me.ColorEdit4.ToolTip = "Buttons / Options Text Colors"
        Me.ColorEdit4.ToolTipController = Me.ToolTipController1
        Me.ColorEdit4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit4.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit3
        '
        Me.ColorEdit3.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit3.Location = New System.Drawing.Point(148, 26)
        Me.ColorEdit3.Name = "ColorEdit3"
        Me.ColorEdit3.Properties.AllowFocused = False
        Me.ColorEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit3.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit3.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit3.TabIndex = 4
        Me.ColorEdit3.TabStop = False
        Me.ColorEdit3.ToolTip = "Labels Text Color"
        Me.ColorEdit3.ToolTipController = Me.ToolTipController1
        Me.ColorEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit3.ToolTipTitle = "WiFi SiStr"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(154, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 14)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Text"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 14)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Background"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ColorEdit9
        '
        Me.ColorEdit9.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit9.Location = New System.Drawing.Point(6, 78)
        Me.ColorEdit9.Name = "ColorEdit9"
        Me.ColorEdit9.Properties.AllowFocused = False
        Me.ColorEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit9.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit9.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit9.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit9.TabIndex = 10
        Me.ColorEdit9.TabStop = False
        Me.ColorEdit9.ToolTip = "Main Border Background Color"
        Me.ColorEdit9.ToolTipController = Me.ToolTipController1
        Me.ColorEdit9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit9.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit2
        '
        Me.ColorEdit2.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit2.Location = New System.Drawing.Point(6, 52)
        Me.ColorEdit2.Name = "ColorEdit2"
        Me.ColorEdit2.Properties.AllowFocused = False
        Me.ColorEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit2.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit2.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit2.TabIndex = 3
        Me.ColorEdit2.TabStop = False
        Me.ColorEdit2.ToolTip = "Background End Color"
        Me.ColorEdit2.ToolTipController = Me.ToolTipController1
        Me.ColorEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit2.ToolTipTitle = "WiFi SiStr"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(296, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 14)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Bar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ColorEdit8
        '
        Me.ColorEdit8.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit8.Location = New System.Drawing.Point(290, 78)
        Me.ColorEdit8.Name = "ColorEdit8"
        Me.ColorEdit8.Properties.AllowFocused = False
        Me.ColorEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit8.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit8.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit8.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit8.TabIndex = 9
        Me.ColorEdit8.TabStop = False
        Me.ColorEdit8.ToolTip = "ProgressBar End Color"
        Me.ColorEdit8.ToolTipController = Me.ToolTipController1
        Me.ColorEdit8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit8.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit7
        '
        Me.ColorEdit7.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit7.Location = New System.Drawing.Point(290, 52)
        Me.ColorEdit7.Name = "ColorEdit7"
        Me.ColorEdit7.Properties.AllowFocused = False
        Me.ColorEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit7.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit7.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit7.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit7.TabIndex = 8
        Me.ColorEdit7.TabStop = False
        Me.ColorEdit7.ToolTip = "ProgressBar Start Color"
        Me.ColorEdit7.ToolTipController = Me.ToolTipController1
        Me.ColorEdit7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit7.ToolTipTitle = "WiFi SiStr"
        '
        'ColorEdit6
        '
        Me.ColorEdit6.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit6.Location = New System.Drawing.Point(290, 26)
        Me.ColorEdit6.Name = "ColorEdit6"
        Me.ColorEdit6.Properties.AllowFocused = False
        Me.ColorEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit6.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit6.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit6.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit6.TabIndex = 7
        Me.ColorEdit6.TabStop = False
        Me.ColorEdit6.ToolTip = "ProgressBar Back Color"
        Me.ColorEdit6.ToolTipController = Me.ToolTipController1
        Me.ColorEdit6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit6.ToolTipTitle = "WiFi SiStr"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(304, 116)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(104, 92)
        Me.PictureEdit1.TabIndex = 24
        Me.PictureEdit1.ToolTip = "About WiFi SiStr..."
        Me.PictureEdit1.ToolTipController = Me.ToolTipController1
        Me.PictureEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.PictureEdit1.ToolTipTitle = "WiFi SiStr by TalriNo.be"
        '
        'ColorEdit1
        '
        Me.ColorEdit1.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit1.Location = New System.Drawing.Point(6, 26)
        Me.ColorEdit1.Name = "ColorEdit1"
        Me.ColorEdit1.Properties.AllowFocused = False
        Me.ColorEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit1.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ColorEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ColorEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ColorEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ColorEdit1.Size = New System.Drawing.Size(138, 20)
        Me.ColorEdit1.TabIndex = 2
        Me.ColorEdit1.TabStop = False
        Me.ColorEdit1.ToolTip = "Background Start Color"
        Me.ColorEdit1.ToolTipController = Me.ToolTipController1
        Me.ColorEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ColorEdit1.ToolTipTitle = "WiFi SiStr"
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(434, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.ColorEdit1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WiFi SiStr"
        Me.TopMost = True
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
