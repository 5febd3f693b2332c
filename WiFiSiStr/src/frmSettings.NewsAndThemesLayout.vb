Option Strict Off
Option Explicit On

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.SpinEdit5.TabIndex = 72
        Me.SpinEdit5.TabStop = False
        Me.SpinEdit5.ToolTip = "Specify the main gauge lowest limit in dBm (Default -250dBm)..."
        Me.SpinEdit5.ToolTipController = Me.ToolTipController1
        Me.SpinEdit5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SpinEdit5.ToolTipTitle = "WiFi SiStr"
        '
        'PanelControl20
        '
        Me.PanelControl20.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl20.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl20.Appearance.Options.UseBackColor = True
        Me.PanelControl20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl20.Controls.Add(Me.PanelControl21)
        Me.PanelControl20.Controls.Add(Me.SimpleButton20)
        Me.PanelControl20.Controls.Add(Me.Label34)
        Me.PanelControl20.Controls.Add(Me.Label35)
        Me.PanelControl20.Controls.Add(Me.MemoEdit1)
        Me.PanelControl20.Location = New System.Drawing.Point(6, 252)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(494, 136)
        Me.PanelControl20.TabIndex = 25
        Me.PanelControl20.Text = "PanelControl20"
        Me.PanelControl20.Visible = False
        '
        'PanelControl21
        '
        Me.PanelControl21.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl21.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl21.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl21.Appearance.Options.UseBackColor = True
        Me.PanelControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl21.Controls.Add(Me.Label36)
        Me.PanelControl21.Location = New System.Drawing.Point(122, 6)
        Me.PanelControl21.Name = "PanelControl21"
        Me.PanelControl21.Size = New System.Drawing.Size(368, 18)
        Me.PanelControl21.TabIndex = 66
        '
        'SimpleButton20
        '
        Me.SimpleButton20.AllowFocus = False
        Me.SimpleButton20.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton20.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton20.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton20.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton20.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton20.Appearance.Options.UseBackColor = True
        Me.SimpleButton20.Appearance.Options.UseFont = True
        Me.SimpleButton20.Appearance.Options.UseForeColor = True
        Me.SimpleButton20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton20.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton20.Location = New System.Drawing.Point(6, 112)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(110, 18)
        Me.SimpleButton20.TabIndex = 64
        Me.SimpleButton20.TabStop = False
        Me.SimpleButton20.Text = "Go Online"
        Me.SimpleButton20.ToolTip = "Read WiFi SiStr latest online news..."
        Me.SimpleButton20.ToolTipController = Me.ToolTipController1
        Me.SimpleButton20.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton20.ToolTipTitle = "WiFi SiStr - News"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 46)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(110, 36)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "These advanced settings are only available in English"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label35.Location = New System.Drawing.Point(6, 12)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 28)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "WiFi SiStr News"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = ""
        Me.MemoEdit1.Location = New System.Drawing.Point(122, 26)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.AllowFocused = False
        Me.MemoEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.MemoEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.MemoEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MemoEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.MemoEdit1.Properties.LookAndFeel.SkinName = "Coffee"
        Me.MemoEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MemoEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MemoEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Size = New System.Drawing.Size(368, 104)
        Me.MemoEdit1.TabIndex = 0
        Me.MemoEdit1.TabStop = False
        Me.MemoEdit1.ToolTip = "Latest downloaded news..."
        Me.MemoEdit1.ToolTipController = Me.ToolTipController1
        Me.MemoEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.MemoEdit1.ToolTipTitle = "WiFi SiStr - News"
        '
        'PanelControl11
        '
        Me.PanelControl11.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl11.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl11.Appearance.Options.UseBackColor = True
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl11.Controls.Add(Me.Label47)
        Me.PanelControl11.Controls.Add(Me.SimpleButton19)
        Me.PanelControl11.Controls.Add(Me.SimpleButton9)
        Me.PanelControl11.Controls.Add(Me.SimpleButton8)
        Me.PanelControl11.Controls.Add(Me.Label21)
        Me.PanelControl11.Controls.Add(Me.SimpleButton13)
        Me.PanelControl11.Controls.Add(Me.SimpleButton14)
        Me.PanelControl11.Controls.Add(Me.SimpleButton12)
        Me.PanelControl11.Controls.Add(Me.SimpleButton10)
        Me.PanelControl11.Controls.Add(Me.SimpleButton7)
        Me.PanelControl11.Controls.Add(Me.Label22)
        Me.PanelControl11.Controls.Add(Me.CheckedListBoxControl1)
        Me.PanelControl11.Controls.Add(Me.TextEdit2)
        Me.PanelControl11.Controls.Add(Me.Label17)
        Me.PanelControl11.Location = New System.Drawing.Point(6, 248)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(494, 136)
        Me.PanelControl11.TabIndex = 21
        Me.PanelControl11.Text = "PanelControl11"
        Me.PanelControl11.Visible = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(210, 118)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(144, 14)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "-"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SimpleButton19
        '
        Me.SimpleButton19.AllowFocus = False
        Me.SimpleButton19.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton19.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton19.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton19.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton19.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton19.Appearance.Options.UseBackColor = True
        Me.SimpleButton19.Appearance.Options.UseFont = True
        Me.SimpleButton19.Appearance.Options.UseForeColor = True
        Me.SimpleButton19.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton19.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton19.Location = New System.Drawing.Point(122, 78)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(86, 18)
        Me.SimpleButton19.TabIndex = 53
        Me.SimpleButton19.TabStop = False
        Me.SimpleButton19.Text = "Download"
        Me.SimpleButton19.ToolTip = "Download new theme(s)..."
        Me.SimpleButton19.ToolTipController = Me.ToolTipController1
        Me.SimpleButton19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton19.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.AllowFocus = False
        Me.SimpleButton9.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton9.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton9.Appearance.Options.UseBackColor = True
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton9.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton9.Location = New System.Drawing.Point(122, 6)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(86, 22)
        Me.SimpleButton9.TabIndex = 22
        Me.SimpleButton9.TabStop = False
        Me.SimpleButton9.Text = "Define Path"
        Me.SimpleButton9.ToolTip = "Select or create the path and folder where you want to export your themes..."
        Me.SimpleButton9.ToolTipController = Me.ToolTipController1
        Me.SimpleButton9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton9.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.AllowFocus = False
        Me.SimpleButton8.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton8.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton8.Appearance.Options.UseBackColor = True
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton8.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton8.Location = New System.Drawing.Point(122, 30)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(86, 18)
        Me.SimpleButton8.TabIndex = 21
        Me.SimpleButton8.TabStop = False
        Me.SimpleButton8.Text = "Export"
        Me.SimpleButton8.ToolTip = "Export your selected theme(s)..."
        Me.SimpleButton8.ToolTipController = Me.ToolTipController1
        Me.SimpleButton8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton8.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 86)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 44)
        Me.Label21.TabIndex = 52
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SimpleButton13
        '
        Me.SimpleButton13.AllowFocus = False
        Me.SimpleButton13.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton13.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.SimpleButton13.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton13.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton13.Appearance.Options.UseBackColor = True
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Appearance.Options.UseForeColor = True
        Me.SimpleButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton13.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton13.Location = New System.Drawing.Point(360, 116)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(42, 14)
        Me.SimpleButton13.TabIndex = 51
        Me.SimpleButton13.TabStop = False
        Me.SimpleButton13.Text = "Invert"
        Me.SimpleButton13.ToolTip = "Invert selected and unselected themes..."
        Me.SimpleButton13.ToolTipController = Me.ToolTipController1
        Me.SimpleButton13.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton13.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.AllowFocus = False
        Me.SimpleButton14.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton14.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton14.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton14.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton14.Appearance.Options.UseBackColor = True
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Appearance.Options.UseForeColor = True
        Me.SimpleButton14.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton14.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton14.Location = New System.Drawing.Point(122, 48)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(86, 18)
        Me.SimpleButton14.TabIndex = 50
        Me.SimpleButton14.TabStop = False
        Me.SimpleButton14.Text = "Author"
        Me.SimpleButton14.ToolTip = "Add/Remove your name as theme's author..."
        Me.SimpleButton14.ToolTipController = Me.ToolTipController1
        Me.SimpleButton14.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton14.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.AllowFocus = False
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton12.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton12.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton12.Location = New System.Drawing.Point(448, 116)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(42, 14)
        Me.SimpleButton12.TabIndex = 49
        Me.SimpleButton12.TabStop = False
        Me.SimpleButton12.Text = "None"
        Me.SimpleButton12.ToolTip = "Unselect all themes..."
        Me.SimpleButton12.ToolTipController = Me.ToolTipController1
        Me.SimpleButton12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton12.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.AllowFocus = False
        Me.SimpleButton10.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton10.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton10.Appearance.Options.UseBackColor = True
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton10.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton10.Location = New System.Drawing.Point(404, 116)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(42, 14)
        Me.SimpleButton10.TabIndex = 48
        Me.SimpleButton10.TabStop = False
        Me.SimpleButton10.Text = "All"
        Me.SimpleButton10.ToolTip = "Select all themes..."
        Me.SimpleButton10.ToolTipController = Me.ToolTipController1
        Me.SimpleButton10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton10.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.AllowFocus = False
        Me.SimpleButton7.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton7.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton7.Appearance.Options.UseBackColor = True
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton7.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton7.Location = New System.Drawing.Point(122, 96)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(86, 18)
        Me.SimpleButton7.TabIndex = 47
        Me.SimpleButton7.TabStop = False
        Me.SimpleButton7.Text = "Import"
        Me.SimpleButton7.ToolTip = "Import saved or downloaded theme(s)..."
        Me.SimpleButton7.ToolTipController = Me.ToolTipController1
        Me.SimpleButton7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton7.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 36)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "These advanced settings are only available in English"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckedListBoxControl1
        '
        Me.CheckedListBoxControl1.Appearance.BackColor = System.Drawing.Color.Beige
        Me.CheckedListBoxControl1.Appearance.Options.UseBackColor = True
        Me.CheckedListBoxControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CheckedListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckedListBoxControl1.Location = New System.Drawing.Point(210, 30)
        Me.CheckedListBoxControl1.LookAndFeel.SkinName = "Coffee"
        Me.CheckedListBoxControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.CheckedListBoxControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CheckedListBoxControl1.LookAndFeel.UseWindowsXPTheme = False
        Me.CheckedListBoxControl1.Name = "CheckedListBoxControl1"
        Me.CheckedListBoxControl1.Size = New System.Drawing.Size(280, 84)
        Me.CheckedListBoxControl1.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.CheckedListBoxControl1.TabIndex = 45
        Me.CheckedListBoxControl1.ToolTip = "Select the theme(s) to be exported..."
        Me.CheckedListBoxControl1.ToolTipController = Me.ToolTipController1
        Me.CheckedListBoxControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckedListBoxControl1.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'TextEdit2
        '
        Me.TextEdit2.CausesValidation = False
        Me.TextEdit2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit2.EditValue = ""
        Me.TextEdit2.Location = New System.Drawing.Point(210, 6)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.AllowFocused = False
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit2.Properties.LookAndFeel.SkinName = "Coffee"
        Me.TextEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TextEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TextEdit2.Properties.Mask.ShowPlaceHolders = False
        Me.TextEdit2.Properties.MaxLength = 50
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Properties.ValidateOnEnterKey = True
        Me.TextEdit2.Size = New System.Drawing.Size(280, 22)
        Me.TextEdit2.TabIndex = 44
        Me.TextEdit2.TabStop = False
        Me.TextEdit2.ToolTip = "Selected path and folder..."
        Me.TextEdit2.ToolTipController = Me.ToolTipController1
        Me.TextEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TextEdit2.ToolTipTitle = "WiFi SiStr - Import and Export"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label17.Location = New System.Drawing.Point(6, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 28)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Export - Import User Themes"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelControl22
        '
        Me.PanelControl22.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl22.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl22.Appearance.Options.UseBackColor = True
        Me.PanelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl22.Controls.Add(Me.PanelControl25)
        Me.PanelControl22.Controls.Add(Me.Label41)
        Me.PanelControl22.Controls.Add(Me.Label42)
        Me.PanelControl22.Controls.Add(Me.Label40)
        Me.PanelControl22.Controls.Add(Me.Label37)
        Me.PanelControl22.Controls.Add(Me.TimeEdit1)
        Me.PanelControl22.Controls.Add(Me.Label43)
        Me.PanelControl22.Controls.Add(Me.CheckEdit31)
        Me.PanelControl22.Controls.Add(Me.CheckEdit30)
        Me.PanelControl22.Controls.Add(Me.CheckEdit29)
        Me.PanelControl22.Controls.Add(Me.SimpleButton25)
        Me.PanelControl22.Controls.Add(Me.TimeEdit2)
        Me.PanelControl22.Controls.Add(Me.Label44)
        Me.PanelControl22.Controls.Add(Me.SpinEdit4)
        Me.PanelControl22.Controls.Add(Me.SpinEdit3)
        Me.PanelControl22.Controls.Add(Me.SimpleButton24)
        Me.PanelControl22.Controls.Add(Me.SimpleButton23)
        Me.PanelControl22.Controls.Add(Me.SimpleButton22)
        Me.PanelControl22.Controls.Add(Me.CheckEdit28)
        Me.PanelControl22.Controls.Add(Me.CheckEdit27)
        Me.PanelControl22.Controls.Add(Me.CheckEdit26)
        Me.PanelControl22.Controls.Add(Me.SimpleButton21)
        Me.PanelControl22.Controls.Add(Me.Label38)
        Me.PanelControl22.Controls.Add(Me.Label39)
        Me.PanelControl22.Location = New System.Drawing.Point(6, 254)
        Me.PanelControl22.Name = "PanelControl22"
        Me.PanelControl22.Size = New System.Drawing.Size(494, 136)
        Me.PanelControl22.TabIndex = 26
        Me.PanelControl22.Visible = False
        '
        'PanelControl25
        '
        Me.PanelControl25.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl25.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl25.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl25.Appearance.Options.UseBackColor = True
        Me.PanelControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl25.Controls.Add(Me.Label45)
        Me.PanelControl25.Location = New System.Drawing.Point(368, 58)
        Me.PanelControl25.Name = "PanelControl25"
        Me.PanelControl25.Size = New System.Drawing.Size(120, 72)
        Me.PanelControl25.TabIndex = 86
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(366, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 12)
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "End Low Limit"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(366, 6)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(68, 12)
        Me.Label42.TabIndex = 75
        Me.Label42.Text = "Low Limit"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(366, 42)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 14)
        Me.Label40.TabIndex = 74
        Me.Label40.Text = "in dBm"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(366, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 14)
        Me.Label37.TabIndex = 73
        Me.Label37.Text = "in dBm"
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = New Date(2006, 9, 7, 9, 0, 0, 0)
        Me.TimeEdit1.Location = New System.Drawing.Point(206, 80)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.AllowFocused = False
        Me.TimeEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.TimeEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.TimeEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TimeEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.TimeEdit1.Properties.DisplayFormat.FormatString = "t"
        Me.TimeEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit1.Properties.EditFormat.FormatString = "t"
        Me.TimeEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TimeEdit1.Properties.LookAndFeel.SkinName = "Coffee"
        Me.TimeEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.TimeEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TimeEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.TimeEdit1.Properties.Mask.EditMask = "t"
        Me.TimeEdit1.Properties.Mask.IgnoreMaskBlank = False
        Me.TimeEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TimeEdit1.Size = New System.Drawing.Size(78, 22)
        Me.TimeEdit1.TabIndex = 77
        Me.TimeEdit1.TabStop = False
        Me.TimeEdit1.ToolTip = "Specify start of daytime (Min 12:00 AM)..."
        Me.TimeEdit1.ToolTipController = Me.ToolTipController1
        Me.TimeEdit1.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(208, 68)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 14)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = "Start Daytime"
        '
        'CheckEdit31
        '
        Me.CheckEdit31.EditValue = True
        Me.CheckEdit31.Location = New System.Drawing.Point(268, 110)
        Me.CheckEdit31.Name = "CheckEdit31"
        Me.CheckEdit31.Properties.AllowFocused = False
        Me.CheckEdit31.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit31.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit31.Properties.Caption = "Using Themes"
        Me.CheckEdit31.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit31.Size = New System.Drawing.Size(94, 22)
        Me.CheckEdit31.TabIndex = 85
        Me.CheckEdit31.TabStop = False
        Me.CheckEdit31.ToolTip = "Use Levels colors based on themes..."
        Me.CheckEdit31.ToolTipController = Me.ToolTipController1
        Me.CheckEdit31.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEdit31.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'CheckEdit30
        '
        Me.CheckEdit30.Location = New System.Drawing.Point(122, 110)
        Me.CheckEdit30.Name = "CheckEdit30"
        Me.CheckEdit30.Properties.AllowFocused = False
        Me.CheckEdit30.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit30.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit30.Properties.Caption = "Display Levels in Stats..."
        Me.CheckEdit30.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit30.Size = New System.Drawing.Size(146, 22)
        Me.CheckEdit30.TabIndex = 84
        Me.CheckEdit30.TabStop = False
        Me.CheckEdit30.ToolTip = "Display Limits levels in the Statistics..."
        Me.CheckEdit30.ToolTipController = Me.ToolTipController1
        Me.CheckEdit30.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEdit30.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'CheckEdit29
        '
        Me.CheckEdit29.Location = New System.Drawing.Point(216, 20)
        Me.CheckEdit29.Name = "CheckEdit29"
        Me.CheckEdit29.Properties.AllowFocused = False
        Me.CheckEdit29.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit29.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit29.Properties.Caption = "Averages"
        Me.CheckEdit29.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit29.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit29.Size = New System.Drawing.Size(72, 22)
        Me.CheckEdit29.TabIndex = 83
        Me.CheckEdit29.TabStop = False
        Me.CheckEdit29.ToolTip = "Use the averages as reference values..."
        Me.CheckEdit29.ToolTipController = Me.ToolTipController1
        Me.CheckEdit29.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.CheckEdit29.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'SimpleButton25
        '
        Me.SimpleButton25.AllowFocus = False
        Me.SimpleButton25.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton25.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton25.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.SimpleButton25.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton25.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton25.Appearance.Options.UseBackColor = True
        Me.SimpleButton25.Appearance.Options.UseFont = True
        Me.SimpleButton25.Appearance.Options.UseForeColor = True
        Me.SimpleButton25.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton25.Cursor = System.Windows.Forms.Cursors.Default
        Me.SimpleButton25.Location = New System.Drawing.Point(6, 112)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(110, 18)
        Me.SimpleButton25.TabIndex = 81
        Me.SimpleButton25.TabStop = False
        Me.SimpleButton25.Text = "Reset"
        Me.SimpleButton25.ToolTip = "Reset to default values..."
        Me.SimpleButton25.ToolTipController = Me.ToolTipController1
        Me.SimpleButton25.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton25.ToolTipTitle = "WiFi SiStr - Sounds Alerts"
        '
        'TimeEdit2
        '
        Me.TimeEdit2.EditValue = New Date(2006, 9, 7, 19, 0, 0, 0)
        Me.TimeEdit2.Location = New System.Drawing.Point(286, 80)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.AllowFocused = False
        Me.TimeEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.TimeEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Beige
        Me.TimeEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TimeEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    End Sub

End Class
