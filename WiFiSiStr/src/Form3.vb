' Declares the controls and state flags of a Windows Forms dialog built mostly from DevExpress
' editors: color pickers, combo boxes, buttons, check, text and picture editors, a panel, a
' progress bar and tooltips, alongside standard labels. Because the class is Partial, these
' members combine with any other Form3 declarations into one class at compile time. The
' constructor runs InitializeComponent, and Dispose releases the component container before the
' base form cleans up. Option Strict On requires narrowing conversions and late binding to be
' written explicitly.
Option Strict On
Partial Public Class Form3
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each control field is WithEvents, so methods with matching Handles clauses are attached when
    ''' the field is assigned and detached when it is reassigned; every field is Nothing until
    ''' assigned.
    ''' </summary>
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ColorEdit1 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit2 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit3 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit4 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit5 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ColorEdit10 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit11 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit12 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ColorEdit14 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ColorEdit15 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit7 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit8 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit9 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit10 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ColorEdit6 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit7 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit8 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorEdit9 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl

    ''' <summary>
    ''' Container for non-visual components owned by the form; disposing it disposes each component
    ''' added to it. It may stay Nothing, so Dispose checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' AppStarting begins True while AppClosing and WrongVal begin False, and any code reading them
    ''' sees these values until they are changed.
    ''' </summary>
    Private AppStarting As Boolean = True
    Private AppClosing As Boolean = False
    Private WrongVal As Boolean = False

    Public Sub New()
        ' The base Form must be constructed before InitializeComponent runs, and the control
        ' fields are only usable once InitializeComponent has run.
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not finalization, and only then is
        ' it valid to dispose other managed objects such as components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
