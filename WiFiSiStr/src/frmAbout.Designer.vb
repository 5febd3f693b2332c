<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HyperLinkEdit1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HyperLinkEdit2 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HyperLinkEdit3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.HyperLinkEdit3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.HyperLinkEdit2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.Khaki
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PanelControl1.Controls.Add(Me.HyperLinkEdit3)
        Me.PanelControl1.Controls.Add(Me.HyperLinkEdit2)
        Me.PanelControl1.Controls.Add(Me.HyperLinkEdit1)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Location = New System.Drawing.Point(1, 1)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(438, 178)
        Me.PanelControl1.TabIndex = 0
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit1.EditValue = "http://www.vendor.example/"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(130, 104)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Caption = "Visit vendor.example"
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(150, 16)
        Me.HyperLinkEdit1.TabIndex = 3
        Me.HyperLinkEdit1.ToolTipController = Me.ToolTipController1
        Me.HyperLinkEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.HyperLinkEdit1.ToolTipTitle = "WiFi SiStr"
        '
        'HyperLinkEdit2
        '
        Me.HyperLinkEdit2.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit2.EditValue = "mailto:support@vendor.example"
        Me.HyperLinkEdit2.Location = New System.Drawing.Point(284, 104)
        Me.HyperLinkEdit2.Name = "HyperLinkEdit2"
        Me.HyperLinkEdit2.Properties.Caption = "E-mail Contact"
        Me.HyperLinkEdit2.Size = New System.Drawing.Size(146, 16)
        Me.HyperLinkEdit2.TabIndex = 4
        Me.HyperLinkEdit2.ToolTipController = Me.ToolTipController1
        Me.HyperLinkEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.HyperLinkEdit2.ToolTipTitle = "WiFi SiStr"
        '
        'HyperLinkEdit3
        '
        Me.HyperLinkEdit3.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit3.EditValue = "http://www.vendor.example/detailinfo/wifisistr.txt"
        Me.HyperLinkEdit3.Location = New System.Drawing.Point(130, 124)
        Me.HyperLinkEdit3.Name = "HyperLinkEdit3"
        Me.HyperLinkEdit3.Properties.Caption = "Version History"
        Me.HyperLinkEdit3.Size = New System.Drawing.Size(150, 16)
        Me.HyperLinkEdit3.TabIndex = 5
        Me.HyperLinkEdit3.ToolTip = "Version History..."
        Me.HyperLinkEdit3.ToolTipController = Me.ToolTipController1
        Me.HyperLinkEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.HyperLinkEdit3.ToolTipTitle = "WiFi SiStr"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.ToolTipController1.Appearance.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.ToolTipController1.Appearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.ToolTipController1.Appearance.ForeColor = System.Drawing.Color.Aquamarine
        Me.ToolTipController1.Appearance.Options.UseBackColor = True
        Me.ToolTipController1.Appearance.Options.UseBorderColor = True
        Me.ToolTipController1.Appearance.Options.UseForeColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(100, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(332, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "WiFi SiStr - About"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowFocus = False
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.Location = New System.Drawing.Point(126, 152)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(308, 20)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Close"
        Me.SimpleButton1.ToolTipController = Me.ToolTipController1
        Me.SimpleButton1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton1.ToolTipTitle = "WiFi SiStr"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Version"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(130, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 70)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "WiFiSiStr"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureEdit1
        '
        Me.PictureEdit1.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Location = New System.Drawing.Point(2, 30)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(124, 110)
        Me.PictureEdit1.TabIndex = 8
        '
        'frmAbout
        '
        Me.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(440, 180)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WiFi SiStr - About"
        Me.TopMost = True
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
