Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TimeEdit2.Properties.DisplayFormat.FormatString = "t"
        Me.TimeEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit2.Properties.EditFormat.FormatString = "t"
        Me.TimeEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit2.Properties.LookAndFeel.SkinName = "Coffee"
        Me.TimeEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit2.Properties.Mask.EditMask = "t"
        Me.TimeEdit2.Properties.Mask.IgnoreMaskBlank = False
        Me.TimeEdit2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEdit2.Size = New System.Drawing.Size(78, 22)
        Me.TimeEdit2.TabIndex = 78
        Me.TimeEdit2.TabStop = False
        Me.TimeEdit2.ToolTip = "Specify end of daytime (Max 11:59 PM)..."
        Me.TimeEdit2.ToolTipController = Me.ToolTipController1
        Me.TimeEdit2.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(288, 68)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 14)
        Me.Label44.TabIndex = 80
        Me.Label44.Text = "End Daytime"
        '
        'SpinEdit4
        '
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {70, 0, 0, -2147483648})
        Me.SpinEdit4.Location = New System.Drawing.Point(298, 32)
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.AllowFocused = False
        Me.SpinEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.SpinEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit4.Properties.LookAndFeel.SkinName = "Coffee"
        Me.SpinEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SpinEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SpinEdit4.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.SpinEdit4.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.SpinEdit4.Properties.MinValue = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.SpinEdit4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.SpinEdit4.Size = New System.Drawing.Size(66, 22)
        Me.SpinEdit4.TabIndex = 72
        Me.SpinEdit4.TabStop = False
        Me.SpinEdit4.ToolTip = "Specify the end of low signal (in dBm)..."
        Me.SpinEdit4.ToolTipController = Me.ToolTipController1
        Me.SpinEdit4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEdit4.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'SpinEdit3
        '
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {80, 0, 0, -2147483648})
        Me.SpinEdit3.Location = New System.Drawing.Point(298, 6)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.AllowFocused = False
        Me.SpinEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.SpinEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit3.Properties.LookAndFeel.SkinName = "Coffee"
        Me.SpinEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.SpinEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SpinEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.SpinEdit3.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.SpinEdit3.Properties.MinValue = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.SpinEdit3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.SpinEdit3.Size = New System.Drawing.Size(66, 22)
        Me.SpinEdit3.TabIndex = 71
        Me.SpinEdit3.TabStop = False
        Me.SpinEdit3.ToolTip = "Specify the signal lower limit (in dBm)..."
        Me.SpinEdit3.ToolTipController = Me.ToolTipController1
        Me.SpinEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SpinEdit3.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'SimpleButton24
        '
        Me.SimpleButton24.AllowFocus = False
        Me.SimpleButton24.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton24.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton24.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton24.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton24.Appearance.Options.UseBackColor = True
        Me.SimpleButton24.Appearance.Options.UseFont = True
        Me.SimpleButton24.Appearance.Options.UseForeColor = True
        Me.SimpleButton24.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton24.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton24.Location = New System.Drawing.Point(464, 32)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(24, 22)
        Me.SimpleButton24.TabIndex = 70
        Me.SimpleButton24.TabStop = False
        Me.SimpleButton24.Text = ">"
        Me.SimpleButton24.ToolTip = "Test the end of low signal's alert sound..."
        Me.SimpleButton24.ToolTipController = Me.ToolTipController1
        Me.SimpleButton24.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton24.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'SimpleButton23
        '
        Me.SimpleButton23.AllowFocus = False
        Me.SimpleButton23.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton23.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton23.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton23.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton23.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton23.Appearance.Options.UseBackColor = True
        Me.SimpleButton23.Appearance.Options.UseFont = True
        Me.SimpleButton23.Appearance.Options.UseForeColor = True
        Me.SimpleButton23.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton23.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton23.Location = New System.Drawing.Point(464, 6)
        Me.SimpleButton23.Name = "SimpleButton23"
        Me.SimpleButton23.Size = New System.Drawing.Size(24, 22)
        Me.SimpleButton23.TabIndex = 69
        Me.SimpleButton23.TabStop = False
        Me.SimpleButton23.Text = ">"
        Me.SimpleButton23.ToolTip = "Test the low signal's alert sound..."
        Me.SimpleButton23.ToolTipController = Me.ToolTipController1
        Me.SimpleButton23.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton23.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.AllowFocus = False
        Me.SimpleButton22.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton22.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton22.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton22.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton22.Appearance.Options.UseBackColor = True
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Appearance.Options.UseForeColor = True
        Me.SimpleButton22.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton22.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton22.Location = New System.Drawing.Point(436, 32)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(24, 22)
        Me.SimpleButton22.TabIndex = 68
        Me.SimpleButton22.TabStop = False
        Me.SimpleButton22.Text = "..."
        Me.SimpleButton22.ToolTip = "Select another wav file as alert sound..."
        Me.SimpleButton22.ToolTipController = Me.ToolTipController1
        Me.SimpleButton22.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton22.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'CheckEdit28
        '
        Me.CheckEdit28.EditValue = True
        Me.CheckEdit28.Location = New System.Drawing.Point(122, 82)
        Me.CheckEdit28.Name = "CheckEdit28"
        Me.CheckEdit28.Properties.AllowFocused = False
        Me.CheckEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit28.Properties.Caption = "Day"
        Me.CheckEdit28.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit28.Size = New System.Drawing.Size(84, 22)
        Me.CheckEdit28.TabIndex = 67
        Me.CheckEdit28.TabStop = False
        Me.CheckEdit28.ToolTip = "Sound alerts only during daytime..."
        Me.CheckEdit28.ToolTipController = Me.ToolTipController1
        Me.CheckEdit28.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit28.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'CheckEdit27
        '
        Me.CheckEdit27.Location = New System.Drawing.Point(122, 32)
        Me.CheckEdit27.Name = "CheckEdit27"
        Me.CheckEdit27.Properties.AllowFocused = False
        Me.CheckEdit27.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit27.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit27.Properties.Caption = "Sound End"
        Me.CheckEdit27.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit27.Size = New System.Drawing.Size(84, 22)
        Me.CheckEdit27.TabIndex = 66
        Me.CheckEdit27.TabStop = False
        Me.CheckEdit27.ToolTip = "Sound on end of low signal strength..."
        Me.CheckEdit27.ToolTipController = Me.ToolTipController1
        Me.CheckEdit27.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit27.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'CheckEdit26
        '
        Me.CheckEdit26.Location = New System.Drawing.Point(122, 6)
        Me.CheckEdit26.Name = "CheckEdit26"
        Me.CheckEdit26.Properties.AllowFocused = False
        Me.CheckEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit26.Properties.Caption = "Sound Low"
        Me.CheckEdit26.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit26.Size = New System.Drawing.Size(82, 22)
        Me.CheckEdit26.TabIndex = 65
        Me.CheckEdit26.TabStop = False
        Me.CheckEdit26.ToolTip = "Sound on low signal strength..."
        Me.CheckEdit26.ToolTipController = Me.ToolTipController1
        Me.CheckEdit26.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit26.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'SimpleButton21
        '
        Me.SimpleButton21.AllowFocus = False
        Me.SimpleButton21.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton21.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton21.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton21.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton21.Appearance.Options.UseBackColor = True
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.Appearance.Options.UseForeColor = True
        Me.SimpleButton21.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton21.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton21.Location = New System.Drawing.Point(436, 6)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(24, 22)
        Me.SimpleButton21.TabIndex = 64
        Me.SimpleButton21.TabStop = False
        Me.SimpleButton21.Text = "..."
        Me.SimpleButton21.ToolTip = "Select another wav file as alert sound..."
        Me.SimpleButton21.ToolTipController = Me.ToolTipController1
        Me.SimpleButton21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton21.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 36)
        Me.Label38.TabIndex = 46
        Me.Label38.Text = "These advanced settings are only available in English"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label39.Location = New System.Drawing.Point(6, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(110, 28)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "Sounds Alerts"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelControl14
        '
        Me.PanelControl14.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl14.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl14.Appearance.Options.UseBackColor = True
        Me.PanelControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl14.Controls.Add(Me.SimpleButton18)
        Me.PanelControl14.Controls.Add(Me.SimpleButton16)
        Me.PanelControl14.Controls.Add(Me.Label19)
        Me.PanelControl14.Controls.Add(Me.Label20)
        Me.PanelControl14.Controls.Add(Me.CheckEdit24)
        Me.PanelControl14.Controls.Add(Me.CheckEdit23)
        Me.PanelControl14.Controls.Add(Me.CheckEdit22)
        Me.PanelControl14.Controls.Add(Me.CheckEdit21)
        Me.PanelControl14.Controls.Add(Me.CheckEdit19)
        Me.PanelControl14.Controls.Add(Me.PanelControl15)
        Me.PanelControl14.Controls.Add(Me.PanelControl17)
        Me.PanelControl14.Location = New System.Drawing.Point(6, 248)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(494, 136)
        Me.PanelControl14.TabIndex = 23
        Me.PanelControl14.Text = "PanelControl14"
        Me.PanelControl14.Visible = False
        '
        'SimpleButton18
        '
        Me.SimpleButton18.AllowFocus = False
        Me.SimpleButton18.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton18.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton18.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton18.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton18.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton18.Appearance.Options.UseBackColor = True
        Me.SimpleButton18.Appearance.Options.UseFont = True
        Me.SimpleButton18.Appearance.Options.UseForeColor = True
        Me.SimpleButton18.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton18.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton18.Location = New System.Drawing.Point(6, 92)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(110, 18)
        Me.SimpleButton18.TabIndex = 70
        Me.SimpleButton18.TabStop = False
        Me.SimpleButton18.Text = "Define Logs Path"
        Me.SimpleButton18.ToolTip = "Select or create the path and folder where you want to save your logs..."
        Me.SimpleButton18.ToolTipController = Me.ToolTipController1
        Me.SimpleButton18.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton18.ToolTipTitle = "WiFi SiStr - Log Files"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.AllowFocus = False
        Me.SimpleButton16.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton16.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton16.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton16.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton16.Appearance.Options.UseBackColor = True
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Appearance.Options.UseForeColor = True
        Me.SimpleButton16.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton16.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton16.Location = New System.Drawing.Point(6, 112)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(110, 18)
        Me.SimpleButton16.TabIndex = 63
        Me.SimpleButton16.TabStop = False
        Me.SimpleButton16.Text = "Open Saved Logs"
        Me.SimpleButton16.ToolTip = "Open existing log files..."
        Me.SimpleButton16.ToolTipController = Me.ToolTipController1
        Me.SimpleButton16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.SimpleButton16.ToolTipTitle = "WiFi SiStr - Log Files"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 36)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "These advanced settings are only available in English"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label20.Location = New System.Drawing.Point(6, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 28)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Log Files"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckEdit24
        '
        Me.CheckEdit24.Location = New System.Drawing.Point(374, 58)
        Me.CheckEdit24.Name = "CheckEdit24"
        Me.CheckEdit24.Properties.AllowFocused = False
        Me.CheckEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit24.Properties.Caption = "...Each hour"
        Me.CheckEdit24.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit24.Size = New System.Drawing.Size(110, 22)
        Me.CheckEdit24.TabIndex = 62
        Me.CheckEdit24.TabStop = False
        Me.CheckEdit24.ToolTip = "Log the signal each hour..."
        Me.CheckEdit24.ToolTipController = Me.ToolTipController1
        Me.CheckEdit24.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit24.ToolTipTitle = "WiFi SiStr - Log Files"
        '
        'CheckEdit23
        '
        Me.CheckEdit23.EditValue = True
        Me.CheckEdit23.Location = New System.Drawing.Point(374, 106)
        Me.CheckEdit23.Name = "CheckEdit23"
        Me.CheckEdit23.Properties.AllowFocused = False
        Me.CheckEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit23.Properties.Caption = "Stop on Exit"
        Me.CheckEdit23.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit23.Size = New System.Drawing.Size(110, 22)
        Me.CheckEdit23.TabIndex = 61
        Me.CheckEdit23.TabStop = False
        Me.CheckEdit23.ToolTip = "Reset ""Append to Log..."" option at next exit..."
        Me.CheckEdit23.ToolTipController = Me.ToolTipController1
        Me.CheckEdit23.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit23.ToolTipTitle = "WiFi SiStr - Log Files"
        '
        'CheckEdit22
        '
        Me.CheckEdit22.EditValue = True
        Me.CheckEdit22.Location = New System.Drawing.Point(374, 82)
        Me.CheckEdit22.Name = "CheckEdit22"
        Me.CheckEdit22.Properties.AllowFocused = False
        Me.CheckEdit22.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit22.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit22.Properties.Caption = "Use Averages"
        Me.CheckEdit22.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit22.Size = New System.Drawing.Size(112, 22)
        Me.CheckEdit22.TabIndex = 60
        Me.CheckEdit22.TabStop = False
        Me.CheckEdit22.ToolTip = "Use the average value instead of single check (recommended)..."
        Me.CheckEdit22.ToolTipController = Me.ToolTipController1
        Me.CheckEdit22.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit22.ToolTipTitle = "WiFi SiStr - Log Files"
        '
        'CheckEdit21
        '
        Me.CheckEdit21.EditValue = True
        Me.CheckEdit21.Location = New System.Drawing.Point(374, 34)
        Me.CheckEdit21.Name = "CheckEdit21"
        Me.CheckEdit21.Properties.AllowFocused = False
        Me.CheckEdit21.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit21.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit21.Properties.Caption = "...Each minute"
        Me.CheckEdit21.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit21.Size = New System.Drawing.Size(110, 22)
        Me.CheckEdit21.TabIndex = 59
        Me.CheckEdit21.TabStop = False
        Me.CheckEdit21.ToolTip = "Log the signal each minute..."
        Me.CheckEdit21.ToolTipController = Me.ToolTipController1
        Me.CheckEdit21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit21.ToolTipTitle = "WiFi SiStr - Log Files"
        '
        'CheckEdit19
        '
        Me.CheckEdit19.Location = New System.Drawing.Point(374, 10)
        Me.CheckEdit19.Name = "CheckEdit19"
        Me.CheckEdit19.Properties.AllowFocused = False
        Me.CheckEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit19.Properties.Caption = "Append to Log..."
        Me.CheckEdit19.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style5
        Me.CheckEdit19.Size = New System.Drawing.Size(110, 22)
        Me.CheckEdit19.TabIndex = 57
        Me.CheckEdit19.TabStop = False
        Me.CheckEdit19.ToolTip = "Log the signal strength..."
        Me.CheckEdit19.ToolTipController = Me.ToolTipController1
        Me.CheckEdit19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit19.ToolTipTitle = "WiFi SiStr - Log Files"
        '
        'PanelControl15
        '
        Me.PanelControl15.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl15.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl15.Appearance.Options.UseBackColor = True
        Me.PanelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl15.Controls.Add(Me.ProgressBarControl7)
        Me.PanelControl15.Controls.Add(Me.ProgressBarControl6)
        Me.PanelControl15.Controls.Add(Me.PanelControl24)
        Me.PanelControl15.Controls.Add(Me.ProgressBarControl5)
        Me.PanelControl15.Controls.Add(Me.ProgressBarControl4)
        Me.PanelControl15.Controls.Add(Me.ProgressBarControl3)
        Me.PanelControl15.Controls.Add(Me.ProgressBarControl2)
        Me.PanelControl15.Controls.Add(Me.Label32)
        Me.PanelControl15.Controls.Add(Me.Label31)
        Me.PanelControl15.Controls.Add(Me.SimpleButton15)
        Me.PanelControl15.Controls.Add(Me.Label26)
        Me.PanelControl15.Controls.Add(Me.Label25)
        Me.PanelControl15.Controls.Add(Me.Label24)
        Me.PanelControl15.Location = New System.Drawing.Point(122, 22)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(244, 108)
        Me.PanelControl15.TabIndex = 69
        '
        'ProgressBarControl7
        '
        Me.ProgressBarControl7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProgressBarControl7.Location = New System.Drawing.Point(170, 3)
        Me.ProgressBarControl7.Name = "ProgressBarControl7"
        Me.ProgressBarControl7.Properties.AllowFocused = False
        Me.ProgressBarControl7.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl7.Properties.Appearance.Options.UseBackColor = True
        Me.ProgressBarControl7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ProgressBarControl7.Properties.EndColor = System.Drawing.Color.LightCyan
        Me.ProgressBarControl7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl7.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ProgressBarControl7.Properties.Maximum = 10
        Me.ProgressBarControl7.Properties.PercentView = False
        Me.ProgressBarControl7.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Vertical
        Me.ProgressBarControl7.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.ProgressBarControl7.Properties.StartColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl7.Properties.Step = 1
        Me.ProgressBarControl7.Size = New System.Drawing.Size(8, 3)
        Me.ProgressBarControl7.TabIndex = 75
        Me.ProgressBarControl7.TabStop = False
        Me.ProgressBarControl7.ToolTip = "Sounds Alerts based on averages..."
        Me.ProgressBarControl7.ToolTipController = Me.ToolTipController2
        Me.ProgressBarControl7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ProgressBarControl7.ToolTipTitle = "WiFi SiStr - Statistics"
        '
        'ToolTipController2
        '
        Me.ToolTipController2.Appearance.BackColor = System.Drawing.Color.SaddleBrown
        Me.ToolTipController2.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.ToolTipController2.Appearance.BorderColor = System.Drawing.Color.DarkKhaki
        Me.ToolTipController2.Appearance.ForeColor = System.Drawing.Color.Lavender
        Me.ToolTipController2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ToolTipController2.Appearance.Options.UseBackColor = True
        Me.ToolTipController2.Appearance.Options.UseBorderColor = True
        Me.ToolTipController2.Appearance.Options.UseForeColor = True
        Me.ToolTipController2.Appearance.Options.UseTextOptions = True
        Me.ToolTipController2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ToolTipController2.AppearanceTitle.ForeColor = System.Drawing.Color.Gold
        Me.ToolTipController2.AppearanceTitle.Options.UseForeColor = True
        Me.ToolTipController2.AutoPopDelay = 25000
        '
        'PanelControl24
        '
        Me.PanelControl24.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.PanelControl24.Appearance.Options.UseBackColor = True
        Me.PanelControl24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl24.Controls.Add(Me.PanelControl19)
        Me.PanelControl24.Controls.Add(Me.PanelControl23)
        Me.PanelControl24.Location = New System.Drawing.Point(158, 8)
        Me.PanelControl24.Name = "PanelControl24"
        Me.PanelControl24.Size = New System.Drawing.Size(6, 64)
        Me.PanelControl24.TabIndex = 71
        Me.ToolTipController2.SetTitle(Me.PanelControl24, "WiFi SiStr - Sounds Alerts Limits")
        Me.ToolTipController2.SetToolTipIconType(Me.PanelControl24, DevExpress.Utils.ToolTipIconType.Information)
        '
        'PanelControl19
        '
        Me.PanelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl19.Appearance.BackColor = System.Drawing.Color.Red
        Me.PanelControl19.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl19.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl19.Appearance.Options.UseBackColor = True
        Me.PanelControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl19.Location = New System.Drawing.Point(1, 52)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(4, 2)
        Me.PanelControl19.TabIndex = 72
        Me.ToolTipController2.SetTitle(Me.PanelControl19, "WiFi SiStr - Statistics")
        Me.ToolTipController2.SetToolTip(Me.PanelControl19, "Signal Lower Limit...")
        Me.ToolTipController2.SetToolTipIconType(Me.PanelControl19, DevExpress.Utils.ToolTipIconType.Information)
        '
        'PanelControl23
        '
        Me.PanelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl23.Appearance.BackColor = System.Drawing.Color.Lime
        Me.PanelControl23.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl23.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl23.Appearance.Options.UseBackColor = True
        Me.PanelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl23.Location = New System.Drawing.Point(1, 28)
        Me.PanelControl23.Name = "PanelControl23"
        Me.PanelControl23.Size = New System.Drawing.Size(4, 2)
        Me.PanelControl23.TabIndex = 73
        Me.ToolTipController2.SetTitle(Me.PanelControl23, "WiFi SiStr - Statistics")
        Me.ToolTipController2.SetToolTip(Me.PanelControl23, "End of Low Signal Limit...")
        Me.ToolTipController2.SetToolTipIconType(Me.PanelControl23, DevExpress.Utils.ToolTipIconType.Information)
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(136, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 14)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "C"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTipController2.SetTitle(Me.Label30, "WiFi SiStr - Statistics")
        Me.ToolTipController2.SetToolTip(Me.Label30, "Click to display Signal strength min and max...")
        Me.ToolTipController2.SetToolTipIconType(Me.Label30, DevExpress.Utils.ToolTipIconType.Information)
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(162, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 14)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "A"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTipController2.SetTitle(Me.Label29, "WiFi SiStr - Statistics")
        Me.ToolTipController2.SetToolTip(Me.Label29, "Click to display Signal strength averages min and max...")
        Me.ToolTipController2.SetToolTipIconType(Me.Label29, DevExpress.Utils.ToolTipIconType.Information)
        '
        'ProgressBarControl6
        '
        Me.ProgressBarControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProgressBarControl6.Location = New System.Drawing.Point(144, 3)
        Me.ProgressBarControl6.Name = "ProgressBarControl6"
        Me.ProgressBarControl6.Properties.AllowFocused = False
        Me.ProgressBarControl6.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl6.Properties.Appearance.Options.UseBackColor = True
        Me.ProgressBarControl6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ProgressBarControl6.Properties.EndColor = System.Drawing.Color.LightCyan
        Me.ProgressBarControl6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl6.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ProgressBarControl6.Properties.Maximum = 10
        Me.ProgressBarControl6.Properties.PercentView = False
        Me.ProgressBarControl6.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Vertical
        Me.ProgressBarControl6.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.ProgressBarControl6.Properties.StartColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl6.Properties.Step = 1
        Me.ProgressBarControl6.Size = New System.Drawing.Size(8, 3)
        Me.ProgressBarControl6.TabIndex = 74
        Me.ProgressBarControl6.TabStop = False
        Me.ProgressBarControl6.ToolTip = "Sounds Alerts based on current signal strength..."
        Me.ProgressBarControl6.ToolTipController = Me.ToolTipController2
        Me.ProgressBarControl6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ProgressBarControl6.ToolTipTitle = "WiFi SiStr - Statistics"
        '
        'ProgressBarControl5
        '
        Me.ProgressBarControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBarControl5.EditValue = -150
        Me.ProgressBarControl5.Location = New System.Drawing.Point(140, 8)
        Me.ProgressBarControl5.Name = "ProgressBarControl5"
        Me.ProgressBarControl5.Properties.AllowFocused = False
        Me.ProgressBarControl5.Properties.Appearance.BackColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl5.Properties.Appearance.Options.UseBackColor = True
        Me.ProgressBarControl5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ProgressBarControl5.Properties.EndColor = System.Drawing.Color.LightCyan
        Me.ProgressBarControl5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl5.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ProgressBarControl5.Properties.Maximum = 0
        Me.ProgressBarControl5.Properties.Minimum = -150
        Me.ProgressBarControl5.Properties.PercentView = False
        Me.ProgressBarControl5.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Vertical
        Me.ProgressBarControl5.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.ProgressBarControl5.Properties.StartColor = System.Drawing.Color.SlateGray
        Me.ProgressBarControl5.Properties.Step = 1
        Me.ProgressBarControl5.Size = New System.Drawing.Size(16, 64)
        Me.ProgressBarControl5.TabIndex = 66
        Me.ProgressBarControl5.TabStop = False
        Me.ProgressBarControl5.ToolTipController = Me.ToolTipController2
        Me.ProgressBarControl5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
    End Sub

End Class
