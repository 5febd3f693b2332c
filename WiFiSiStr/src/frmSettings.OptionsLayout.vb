Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSettings))

        Me.CheckEdit10.Location = New System.Drawing.Point(136, 2)
        Me.CheckEdit10.Name = "CheckEdit10"
        Me.CheckEdit10.Properties.AllowFocused = False
        Me.CheckEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit10.Properties.Caption = "Start with System"
        Me.CheckEdit10.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit10.Size = New System.Drawing.Size(164, 22)
        Me.CheckEdit10.TabIndex = 11
        Me.CheckEdit10.TabStop = False
        Me.CheckEdit10.ToolTip = "Start WiFi SiStr at system start..."
        Me.CheckEdit10.ToolTipController = Me.ToolTipController1
        Me.CheckEdit10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit10.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit9.EditValue = True
        Me.CheckEdit9.Location = New System.Drawing.Point(320, 2)
        Me.CheckEdit9.Name = "CheckEdit9"
        Me.CheckEdit9.Properties.AllowFocused = False
        Me.CheckEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit9.Properties.Caption = "Always on Top"
        Me.CheckEdit9.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit9.Size = New System.Drawing.Size(164, 22)
        Me.CheckEdit9.TabIndex = 10
        Me.CheckEdit9.TabStop = False
        Me.CheckEdit9.ToolTip = "WiFi SiStr always visible..."
        Me.CheckEdit9.ToolTipController = Me.ToolTipController1
        Me.CheckEdit9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit9.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(320, 24)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.AllowFocused = False
        Me.CheckEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1.Properties.Caption = "Show Tips"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit1.Size = New System.Drawing.Size(164, 22)
        Me.CheckEdit1.TabIndex = 2
        Me.CheckEdit1.TabStop = False
        Me.CheckEdit1.ToolTip = "Display Tips on Controls..."
        Me.CheckEdit1.ToolTipController = Me.ToolTipController1
        Me.CheckEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit1.ToolTipTitle = "WiFi SiStr"

        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl7.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl7.Controls.Add(Me.Label11)
        Me.PanelControl7.Controls.Add(Me.Label6)
        Me.PanelControl7.Controls.Add(Me.HyperLinkEdit3)
        Me.PanelControl7.Controls.Add(Me.Label7)
        Me.PanelControl7.Controls.Add(Me.Label5)
        Me.PanelControl7.Controls.Add(Me.ComboBoxEdit1)
        Me.PanelControl7.Location = New System.Drawing.Point(6, 248)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(494, 52)
        Me.PanelControl7.TabIndex = 16
        Me.PanelControl7.Text = "PanelControl7"

        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Khaki
        Me.Label6.Location = New System.Drawing.Point(152, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(334, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Contact us if you want to translate WiFi SiStr..."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter

        Me.HyperLinkEdit3.EditValue = ""
        Me.HyperLinkEdit3.Location = New System.Drawing.Point(444, 28)
        Me.HyperLinkEdit3.Name = "HyperLinkEdit3"
        Me.HyperLinkEdit3.Properties.AllowFocused = False
        Me.HyperLinkEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.MintCream
        Me.HyperLinkEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit3.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.HyperLinkEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HyperLinkEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit3.Properties.Caption = "E-mail"
        Me.HyperLinkEdit3.Properties.LinkColor = System.Drawing.Color.Khaki
        Me.HyperLinkEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HyperLinkEdit3.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.HyperLinkEdit3.Size = New System.Drawing.Size(44, 18)
        Me.HyperLinkEdit3.TabIndex = 18
        Me.HyperLinkEdit3.ToolTipController = Me.ToolTipController1
        Me.HyperLinkEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.HyperLinkEdit3.ToolTipTitle = "WiFi SiStr"

        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Khaki
        Me.Label7.Location = New System.Drawing.Point(150, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(260, 14)
        Me.Label7.TabIndex = 17

        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(6, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 14)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Language"

        Me.ComboBoxEdit1.EditValue = ""
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(6, 24)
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
        Me.ComboBoxEdit1.Properties.LookAndFeel.SkinName = "Coffee"
        Me.ComboBoxEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ComboBoxEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ComboBoxEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(140, 22)
        Me.ComboBoxEdit1.TabIndex = 15
        Me.ComboBoxEdit1.TabStop = False
        Me.ComboBoxEdit1.ToolTipController = Me.ToolTipController1
        Me.ComboBoxEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.ComboBoxEdit1.ToolTipTitle = "WiFi SiStr"

        Me.PanelControl6.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl6.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl6.Appearance.Options.UseBackColor = True
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl6.Controls.Add(Me.CheckEdit14)
        Me.PanelControl6.Controls.Add(Me.CheckEdit11)
        Me.PanelControl6.Controls.Add(Me.CheckEdit12)
        Me.PanelControl6.Controls.Add(Me.CheckEdit13)
        Me.PanelControl6.Controls.Add(Me.Label3)
        Me.PanelControl6.Location = New System.Drawing.Point(6, 358)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(494, 26)
        Me.PanelControl6.TabIndex = 14
        Me.PanelControl6.Text = "PanelControl6"

        Me.CheckEdit14.Location = New System.Drawing.Point(408, 2)
        Me.CheckEdit14.Name = "CheckEdit14"
        Me.CheckEdit14.Properties.AllowFocused = False
        Me.CheckEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit14.Properties.Caption = "Strong"
        Me.CheckEdit14.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit14.Size = New System.Drawing.Size(84, 22)
        Me.CheckEdit14.TabIndex = 10
        Me.CheckEdit14.TabStop = False
        Me.CheckEdit14.ToolTip = "Strong Magnetic Screen Borders..."
        Me.CheckEdit14.ToolTipController = Me.ToolTipController1
        Me.CheckEdit14.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit14.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit11.Location = New System.Drawing.Point(136, 2)
        Me.CheckEdit11.Name = "CheckEdit11"
        Me.CheckEdit11.Properties.AllowFocused = False
        Me.CheckEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit11.Properties.Caption = "Off"
        Me.CheckEdit11.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit11.Size = New System.Drawing.Size(88, 22)
        Me.CheckEdit11.TabIndex = 5
        Me.CheckEdit11.TabStop = False
        Me.CheckEdit11.ToolTip = "Turn Off Magnetic Screen Borders..."
        Me.CheckEdit11.ToolTipController = Me.ToolTipController1
        Me.CheckEdit11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit11.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit12.Location = New System.Drawing.Point(228, 2)
        Me.CheckEdit12.Name = "CheckEdit12"
        Me.CheckEdit12.Properties.AllowFocused = False
        Me.CheckEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit12.Properties.Caption = "Soft"
        Me.CheckEdit12.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit12.Size = New System.Drawing.Size(88, 22)
        Me.CheckEdit12.TabIndex = 6
        Me.CheckEdit12.TabStop = False
        Me.CheckEdit12.ToolTip = "Soft Magnetic Screen Borders..."
        Me.CheckEdit12.ToolTipController = Me.ToolTipController1
        Me.CheckEdit12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit12.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit13.EditValue = True
        Me.CheckEdit13.Location = New System.Drawing.Point(320, 2)
        Me.CheckEdit13.Name = "CheckEdit13"
        Me.CheckEdit13.Properties.AllowFocused = False
        Me.CheckEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit13.Properties.Caption = "Regular"
        Me.CheckEdit13.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit13.Size = New System.Drawing.Size(88, 22)
        Me.CheckEdit13.TabIndex = 7
        Me.CheckEdit13.TabStop = False
        Me.CheckEdit13.ToolTip = "Regular Magnetic Screen Borders..."
        Me.CheckEdit13.ToolTipController = Me.ToolTipController1
        Me.CheckEdit13.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit13.ToolTipTitle = "WiFi SiStr"

        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Magnets Strength"

        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl5.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl5.Controls.Add(Me.PictureEdit3)
        Me.PanelControl5.Controls.Add(Me.PictureEdit2)
        Me.PanelControl5.Controls.Add(Me.HyperLinkEdit2)
        Me.PanelControl5.Controls.Add(Me.HyperLinkEdit1)
        Me.PanelControl5.Location = New System.Drawing.Point(6, 194)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(368, 50)
        Me.PanelControl5.TabIndex = 13
        Me.PanelControl5.Text = "PanelControl5"

        Me.PictureEdit3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit3.EditValue = resources.GetObject("PictureEdit3.EditValue")
        Me.PictureEdit3.Location = New System.Drawing.Point(4, 6)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.AllowFocused = False
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Properties.ReadOnly = True
        Me.PictureEdit3.Properties.ShowMenu = False
        Me.PictureEdit3.Size = New System.Drawing.Size(57, 38)
        Me.PictureEdit3.TabIndex = 14
        Me.PictureEdit3.Visible = False

        Me.PictureEdit2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(4, 6)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.AllowFocused = False
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Size = New System.Drawing.Size(57, 38)
        Me.PictureEdit2.TabIndex = 13
        Me.PictureEdit2.Visible = False

        Me.HyperLinkEdit2.EditValue = "mailto:develop@talrino.be"
        Me.HyperLinkEdit2.Location = New System.Drawing.Point(66, 8)
        Me.HyperLinkEdit2.Name = "HyperLinkEdit2"
        Me.HyperLinkEdit2.Properties.AllowFocused = False
        Me.HyperLinkEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HyperLinkEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit2.Properties.Caption = "E-mail Contact"
        Me.HyperLinkEdit2.Properties.LinkColor = System.Drawing.Color.Khaki
        Me.HyperLinkEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HyperLinkEdit2.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.HyperLinkEdit2.Size = New System.Drawing.Size(236, 18)
        Me.HyperLinkEdit2.TabIndex = 11
        Me.HyperLinkEdit2.ToolTip = "Send TalriNo an e-mail..."
        Me.HyperLinkEdit2.ToolTipController = Me.ToolTipController1
        Me.HyperLinkEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.HyperLinkEdit2.ToolTipTitle = "WiFi SiStr"

        Me.HyperLinkEdit1.EditValue = "http://www.talrino.be/"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(66, 26)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.AllowFocused = False
        Me.HyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit1.Properties.Caption = "Visit TalriNo.be"
        Me.HyperLinkEdit1.Properties.LinkColor = System.Drawing.Color.Khaki
        Me.HyperLinkEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HyperLinkEdit1.Properties.LookAndFeel.UseWindowsXPTheme = False
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(236, 18)
        Me.HyperLinkEdit1.TabIndex = 10
        Me.HyperLinkEdit1.TabStop = False
        Me.HyperLinkEdit1.ToolTip = "Visit TalriNo.be..."
        Me.HyperLinkEdit1.ToolTipController = Me.ToolTipController1
        Me.HyperLinkEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.HyperLinkEdit1.ToolTipTitle = "WiFi SiStr"

        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl3.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl3.Controls.Add(Me.CheckEdit3)
        Me.PanelControl3.Controls.Add(Me.CheckEdit4)
        Me.PanelControl3.Controls.Add(Me.CheckEdit5)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.CheckEdit2)
        Me.PanelControl3.Location = New System.Drawing.Point(6, 8)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(494, 26)
        Me.PanelControl3.TabIndex = 8
        Me.PanelControl3.Text = "PanelControl3"

        Me.CheckEdit3.Location = New System.Drawing.Point(104, 2)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.AllowFocused = False
        Me.CheckEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit3.Properties.Caption = "Small"
        Me.CheckEdit3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit3.Size = New System.Drawing.Size(84, 22)
        Me.CheckEdit3.TabIndex = 5
        Me.CheckEdit3.TabStop = False
        Me.CheckEdit3.ToolTip = "Small Progress Bar..."
        Me.CheckEdit3.ToolTipController = Me.ToolTipController1
        Me.CheckEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit3.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit4.Location = New System.Drawing.Point(190, 2)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.AllowFocused = False
        Me.CheckEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit4.Properties.Caption = "Medium"
        Me.CheckEdit4.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit4.Size = New System.Drawing.Size(88, 22)
        Me.CheckEdit4.TabIndex = 6
        Me.CheckEdit4.TabStop = False
        Me.CheckEdit4.ToolTip = "Medium Progress Bar..."
        Me.CheckEdit4.ToolTipController = Me.ToolTipController1
        Me.CheckEdit4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit4.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit5.EditValue = True
        Me.CheckEdit5.Location = New System.Drawing.Point(276, 2)
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit5.Properties.AllowFocused = False
        Me.CheckEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit5.Properties.Caption = "Large"
        Me.CheckEdit5.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit5.Size = New System.Drawing.Size(84, 22)
        Me.CheckEdit5.TabIndex = 7
        Me.CheckEdit5.TabStop = False
        Me.CheckEdit5.ToolTip = "Large Progress Bar..."
        Me.CheckEdit5.ToolTipController = Me.ToolTipController1
        Me.CheckEdit5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit5.ToolTipTitle = "WiFi SiStr"

        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Display Size"

        Me.CheckEdit2.EditValue = True
        Me.CheckEdit2.Location = New System.Drawing.Point(372, 2)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.AllowFocused = False
        Me.CheckEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit2.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CheckEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit2.Properties.Caption = "Display Value"
        Me.CheckEdit2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit2.Size = New System.Drawing.Size(120, 22)
        Me.CheckEdit2.TabIndex = 3
        Me.CheckEdit2.TabStop = False
        Me.CheckEdit2.ToolTip = "Display Signal Value on Control..."
        Me.CheckEdit2.ToolTipController = Me.ToolTipController1
        Me.CheckEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit2.ToolTipTitle = "WiFi SiStr"

        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.PanelControl4.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl4.Controls.Add(Me.CheckEdit8)
        Me.PanelControl4.Controls.Add(Me.CheckEdit6)
        Me.PanelControl4.Controls.Add(Me.CheckEdit7)
        Me.PanelControl4.Controls.Add(Me.Label2)
        Me.PanelControl4.Location = New System.Drawing.Point(6, 38)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(368, 26)
        Me.PanelControl4.TabIndex = 9
        Me.PanelControl4.Text = "PanelControl4"

        Me.CheckEdit8.EditValue = True
        Me.CheckEdit8.Location = New System.Drawing.Point(276, 2)
        Me.CheckEdit8.Name = "CheckEdit8"
        Me.CheckEdit8.Properties.AllowFocused = False
        Me.CheckEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit8.Properties.Caption = "Fast"
        Me.CheckEdit8.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit8.Size = New System.Drawing.Size(84, 22)
        Me.CheckEdit8.TabIndex = 7
        Me.CheckEdit8.TabStop = False
        Me.CheckEdit8.ToolTip = "Refreshes each 100 ms..."
        Me.CheckEdit8.ToolTipController = Me.ToolTipController1
        Me.CheckEdit8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit8.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit6.Location = New System.Drawing.Point(104, 2)
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit6.Properties.AllowFocused = False
        Me.CheckEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit6.Properties.Caption = "Slow"
        Me.CheckEdit6.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit6.Size = New System.Drawing.Size(86, 22)
        Me.CheckEdit6.TabIndex = 5
        Me.CheckEdit6.TabStop = False
        Me.CheckEdit6.ToolTip = "Refreshes each second..."
        Me.CheckEdit6.ToolTipController = Me.ToolTipController1
        Me.CheckEdit6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit6.ToolTipTitle = "WiFi SiStr"

        Me.CheckEdit7.Location = New System.Drawing.Point(190, 2)
        Me.CheckEdit7.Name = "CheckEdit7"
        Me.CheckEdit7.Properties.AllowFocused = False
        Me.CheckEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.CheckEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit7.Properties.Caption = "Normal"
        Me.CheckEdit7.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style3
        Me.CheckEdit7.Size = New System.Drawing.Size(86, 22)
        Me.CheckEdit7.TabIndex = 6
        Me.CheckEdit7.TabStop = False
        Me.CheckEdit7.ToolTip = "Refreshes each 500 ms..."
        Me.CheckEdit7.ToolTipController = Me.ToolTipController1
        Me.CheckEdit7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.CheckEdit7.ToolTipTitle = "WiFi SiStr"

        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label2.Location = New System.Drawing.Point(6, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Refresh Speed"

        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(376, 42)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(124, 76)
        Me.PictureEdit1.TabIndex = 12
        Me.PictureEdit1.ToolTip = "About WiFi SiStr..."
        Me.PictureEdit1.ToolTipController = Me.ToolTipController1
        Me.PictureEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.PictureEdit1.ToolTipTitle = "WiFi SiStr by TalriNo.be"

        Me.SimpleButton2.AllowFocus = False
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.SimpleButton2.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Khaki
        Me.SimpleButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.Location = New System.Drawing.Point(156, 5)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(150, 26)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Text = "Exit WiFi SiStr"
        Me.SimpleButton2.ToolTip = "Exit WiFi SiStr..."
        Me.SimpleButton2.ToolTipController = Me.ToolTipController1
        Me.SimpleButton2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Warning
        Me.SimpleButton2.ToolTipTitle = "WiFi SiStr"

        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)

    End Sub

#End Region

End Class
