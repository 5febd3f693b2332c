''' <summary>
''' License-agreement form that shows the terms and lets the user accept, decline or switch the
''' interface language. The constructor fills the label with the terms, and Load fills the language
''' combo and captions the two buttons from LangStrings. Either button passes its answer to
''' EulaAgree and sets CloseAllowed before closing, because Closing cancels any close that no button
''' allowed. Choosing a language saves it, reloads the strings and re-captions the buttons.
''' </summary>
Public Class Eula
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Label1.Text = "End User License Agreement" + vbCrLf + vbCrLf + _
                      "This program is freeware" + vbCrLf + vbCrLf + _
                      "Distribution:" + vbCrLf + vbCrLf + _
                      "You may reproduce and distribute an unlimited number of copies as long as " + _
                      "each copy shall be a true and complete copy including all copyright and trademark notices." + vbCrLf + vbCrLf + _
                      "WiFi SiStr © may not be sold or be included in a product or package which intends to receive benefits " + _
                      "through the inclusion of this product without the author’s agreement." + vbCrLf + _
                      "Contact: develop@talrino.example" + vbCrLf + vbCrLf + _
                      "This WiFi SiStr © software and code are the property of TalriNo.example ®." + vbCrLf + _
                      "Any reproduction or modification in whole or in part of the code is strictly prohibited." + vbCrLf + vbCrLf + _
                      "Disclaimer:" + vbCrLf + vbCrLf + _
                      "TalriNo.example ® will in no way be responsible (in financial or any other terms) for " + _
                      "damages (either consequential or incidental) resulting from the use or misuse of WiFi SiStr ©." + vbCrLf + vbCrLf + _
                      "TalriNo.example ® will in no way be responsible about the use made with WiFi SiStr ©." + vbCrLf + vbCrLf + _
                      "WiFi SiStr © version: " + Application.ProductVersion + vbCrLf + vbCrLf + _
                      "Author: Zendaren Zalrodor"

    End Sub


    ''' <summary>
    ''' Set only by the two button handlers, just before Me.Close, so Eula_Closing can tell a button
    ''' close from any other close.
    ''' </summary>
    Private CloseAllowed As Boolean = False
    Private AppStarting As Boolean = True


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Focus()
        EulaAgree(True)
        ' This has to come before Me.Close; otherwise Eula_Closing cancels the close and the form
        ' stays open after the answer is recorded.
        CloseAllowed = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Focus()
        ' False records a decline; the form then closes the same way as after accepting.
        EulaAgree(False)
        CloseAllowed = True
        Me.Close()
    End Sub

    Private Sub eula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LangListCont As Integer

        ' The designer's client size again, with the controls where the designer put them: Mono
        ' shrinks a FixedSingle form without a control box by its caption and borders (Windows
        ' keeps it), which cut off the bottom row.
        Me.SuspendLayout()
        Me.ClientSize = New System.Drawing.Size(476, 421)
        Me.ResumeLayout(False)
        Me.Text = "WiFi SiStr v" + ChVersion + " - " + "EULA"

        ' The items are rebuilt from scratch on each load, and Begin/EndUpdate batch the adds into
        ' one redraw.
        ComboBoxEdit1.Properties.Items.Clear()
        ComboBoxEdit1.Properties.BeginUpdate()
        ' The language arrays are read from index 1, so NbrLangues = 0 leaves the combo empty.
        For LangListCont = 1 To NbrLangues
            ' Each item is the English name followed by the native name in parentheses, e.g.
            ' "French (Français)"; SelectedIndexChanged matches against this exact text.
            ComboBoxEdit1.Properties.Items.Add(LangListEng(LangListCont) + " (" + LangList(LangListCont) + ")")
        Next LangListCont
        ComboBoxEdit1.Properties.EndUpdate()

        For LangListCont = 1 To NbrLangues
            ' If no entry matches DefaultLang, nothing is selected here.
            If LangListEng(LangListCont) = DefaultLang Then ComboBoxEdit1.SelectedItem = LangListEng(LangListCont) + " (" + LangList(LangListCont) + ")"
        Next LangListCont

        ' Entries 54 and 55 of LangStrings caption the accept and decline buttons.
        Button1.Text = LangStrings(54)
        Button2.Text = LangStrings(55)

        ToolTipController1.SetToolTip(Button1, LangStrings(54))
        ToolTipController1.SetToolTip(Button2, LangStrings(55))
        AppStarting = False
    End Sub


    Private Sub Eula_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' A cancelled close keeps the form open until a button sets CloseAllowed.
        If CloseAllowed = False Then e.Cancel = True
        ' Any error raised by the Dispose below is ignored.
        On Error Resume Next
        Me.Dispose()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Dim LangListCont As Integer
        For LangListCont = 1 To NbrLangues
            ' The label is rebuilt in the same format used in eula_Load, so only an exact text
            ' match finds the language.
            If LangListEng(LangListCont) + " (" + LangList(LangListCont) + ")" = ComboBoxEdit1.SelectedItem Then
                DefaultLang = LangListEng(LangListCont)
                ' VB's SaveSetting keeps the choice under the "WiFiSiStr"/"Options" key for later
                ' runs.
                SaveSetting("WiFiSiStr", "Options", "DefaultLang", LangListEng(LangListCont))
                DefaultLanguage = 1
                ' DefaultLang and DefaultLanguage are set before IniLanguages and SelLanguage run,
                ' so the captions read below come from the newly chosen language.
                IniLanguages()
                SelLanguage()
                Button1.Text = LangStrings(54)
                Button2.Text = LangStrings(55)

                ToolTipController1.SetToolTip(Button1, LangStrings(54))
                ToolTipController1.SetToolTip(Button2, LangStrings(55))
                Exit Sub
            End If
        Next LangListCont
        ' When no item matches (for example, no selection), the language falls back to English, is
        ' saved, and the strings are reloaded the same way.
        DefaultLang = "English"
        DefaultLanguage = 1
        SaveSetting("WiFiSiStr", "Options", "DefaultLang", DefaultLang)
        IniLanguages()
        SelLanguage()
        Button1.Text = LangStrings(54)
        Button2.Text = LangStrings(55)

        ToolTipController1.SetToolTip(Button1, LangStrings(54))
        ToolTipController1.SetToolTip(Button2, LangStrings(55))
    End Sub
End Class
