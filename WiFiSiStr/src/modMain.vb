''' <summary>
''' Holds the shared state of the program: preferences, theme colours, interface text and small
''' helpers. Many fields read the registry through GetSetting in their initializers. These run once,
''' in the order written, before any field of the module is first used.
''' </summary>
Module modMain
    ''' <summary>
    ''' Starts as empty text rather than Nothing, so calling a String method such as Length on it
    ''' does not throw before the first assignment.
    ''' </summary>
    Public StrResult As String = ""

    '###PREFERENCES
    Public DisplaySize As Integer
    ''' <summary>
    ''' The preference fields down to DockScale are not loaded in this module. Each starts at 0 or
    ''' False until assigned, and so does its Old partner.
    ''' </summary>
    Public DisplaySizeOld As Integer
    ''' <summary>
    ''' RefreshSpeed and its Old partner are separate Integer fields. Assigning one copies the
    ''' number and leaves the other unchanged, so a comparison of the pair shows a difference only
    ''' after exactly one of them is set.
    ''' </summary>
    Public RefreshSpeed As Integer
    Public RefreshSpeedOld As Integer
    ''' <summary>
    ''' The Boolean pairs follow the same rule as the Integer pairs above. They are two independent
    ''' values, and both are False when the module loads.
    ''' </summary>
    Public AllOnTop As Boolean
    Public AllOnTopOld As Boolean
    Public WShowTips As Boolean
    Public WShowTipsOld As Boolean
    Public ValVisibl As Boolean
    Public ValVisiblOld As Boolean
    ''' <summary>
    ''' WiFiLeft and WiFiTop are plain Integers with no registry read here, unlike the alignment
    ''' fields further down. Each run therefore starts them at 0 until they are assigned.
    ''' </summary>
    Public WiFiLeft As Integer
    Public WiFiTop As Integer
    ''' <summary>
    ''' DockScale has no initializer and no Old partner, so nothing in this module keeps an earlier
    ''' value to compare it against.
    ''' </summary>
    Public DockScale As Integer
    '###FIN PREFERENCES

    '###DIVERS
    Public ChName As String = "WiFiSiStr"
    ''' <summary>
    ''' CodeID is fixed text set in code, not read from the registry, so every run and every user
    ''' sees the same value.
    ''' </summary>
    Public CodeID As String = "00-0002-005"
    ''' <summary>
    ''' LocalVersionID has no initializer and is Nothing until assigned. A test such as = "" treats
    ''' it as empty, but calling a String method on it before then throws.
    ''' </summary>
    Public LocalVersionID As String
    ''' <summary>
    ''' ExtractVersion is the only method in this module that writes ChVersion, so the field is
    ''' Nothing until that call. See ExtractVersion for the format it builds.
    ''' </summary>
    Public ChVersion As String
    ''' <summary>
    ''' Assigning new text to ChEdition later does not touch InitialChEdition. A String assignment
    ''' rebinds only the field that is assigned.
    ''' </summary>
    Public ChEdition As String = "Full Edition"
    ''' <summary>
    ''' Starts equal to ChEdition.
    ''' </summary>
    Public InitialChEdition As String = "Full Edition"
    ''' <summary>
    ''' Starts as empty text, so a check such as UpdateVersionFound &lt;&gt; "" stays False until
    ''' some text is stored.
    ''' </summary>
    Public UpdateVersionFound As String = ""
    ''' <summary>
    ''' The registry value is not read here. EulaAgree assigns this field.
    ''' </summary>
    Public UserAcceptEula As Boolean
    ''' <summary>
    ''' OldVersion is not loaded in this module, although EulaAgree writes a registry value with the
    ''' same name. The field therefore stays Nothing until assigned, whatever the registry holds.
    ''' </summary>
    Public OldVersion As String
    ''' <summary>
    ''' PrevInstance and PrevInstanceSimple set this flag. It is True only in a copy that then ends.
    ''' </summary>
    Public DNAlreadyRun As Boolean
    'Theme
    Public SelectedTheme As String = GetSetting("WiFiSiStr", "Options", "SelectedTheme", "0")
    ''' <summary>
    ''' This reads the same key as SelectedTheme, so both start equal and differ only after one is
    ''' reassigned.
    ''' </summary>
    Public SelectedThemeOld As String = GetSetting("WiFiSiStr", "Options", "SelectedTheme", "0")
    'Style
    Public SelectedStyle As String = GetSetting("WiFiSiStr", "Options", "SelectedStyle", "1")
    ''' <summary>
    ''' This reads the same key as SelectedStyle, so both start equal.
    ''' </summary>
    Public SelectedStyleOld As String = GetSetting("WiFiSiStr", "Options", "SelectedStyle", "1")

    '###FIN DIVERS

    '###UPDATE
    Public ChckUpdateResult As String
    ''' <summary>
    ''' GetSetting always returns text, and the value is converted to Boolean on assignment. Stored
    ''' text that cannot be converted makes the module's initialization throw, and every use of the
    ''' module then fails.
    ''' </summary>
    Public AutoChckUpdates As Boolean = GetSetting("WiFiSiStr", "Options", "AutoChckUpdates", False)
    ''' <summary>
    ''' This is the local time at which the module loads. It is not read from the registry.
    ''' </summary>
    Public AutoChckUpdatesLast As DateTime = Now()
    ''' <summary>
    ''' Unlike AutoChckUpdates, this flag is not read from the registry and starts False on every
    ''' run.
    ''' </summary>
    Public ChkUpdatesByUser As Boolean = False
    '###FIN UPDATE

    '###NEWS
    Public ChMultiInstance As Boolean = GetSetting("WiFiSiStr", "Options", "ChMultiInstance", False)
    ''' <summary>
    ''' Starts as empty text, like UpdateVersionFound, and is not loaded from the registry.
    ''' </summary>
    Public ChckNewsResult As String = ""
    '###FIN NEWS

    '###LANGUE
    Public ChoixLangue() As String
    ''' <summary>
    ''' Within this module only IniLanguages assigns DefaultLanguage, and it always assigns 1. The
    ''' field reads 0 before that call and 1 after it.
    ''' </summary>
    Public DefaultLanguage As Integer
    ''' <summary>
    ''' DefaultLang is Nothing until IniLanguages runs. SelLanguage given Nothing matches no Case,
    ''' so calling it first leaves every LangStrings slot as it was.
    ''' </summary>
    Public DefaultLang As String
    ''' <summary>
    ''' A bound of 75 gives slots 0 to 75, and SelLanguage fills 1 to 75.
    ''' </summary>
    Public LangStrings(75) As String
    Public TotalStrings As Integer = 77
    ''' <summary>
    ''' LangList has no bounds until IniLanguages resizes it, so reading any index before that call
    ''' throws a NullReferenceException.
    ''' </summary>
    Public LangList() As String
    ''' <summary>
    ''' LangListEng follows the same rule as LangList: it is Nothing before IniLanguages and must
    ''' not be indexed until then.
    ''' </summary>
    Public LangListEng() As String
    ''' <summary>
    ''' This value is the upper bound of the language arrays and of the search loop in IniLanguages,
    ''' so it must equal the number of names assigned there. Raising it without adding names leaves
    ''' the new slots Nothing inside the search.
    ''' </summary>
    Public NbrLangues As Integer = 17

    '##THEMES & STYLES
    Public UserColor(16) As Color
    ''' <summary>
    ''' UserThemeChanged and the Bis flag below are not stored, start False on every run, and no
    ''' method in this module sets them.
    ''' </summary>
    Public UserThemeChanged As Boolean = False
    Public UserThemeBisChanged As Boolean = False
    'Opacity
    Public WifiOpacity As Double = GetSetting("WiFiSiStr", "Options", "WifiOpacity", 1.0)
    ''' <summary>
    ''' Starts False on every run and is not read from the registry, unlike WifiOpacity above it.
    ''' </summary>
    Public MeOpacityChanged As Boolean = False


    '##ALIGNEMENT
    Public Align_Main0 As Integer = GetSetting("WiFiSiStr", "Options", "Align_Main0", 1)
    Public Align_Main1 As Integer = GetSetting("WiFiSiStr", "Options", "Align_Main1", 2)
    Public Align_Main2 As Integer = GetSetting("WiFiSiStr", "Options", "Align_Main2", 3)
    ''' <summary>
    ''' Align_Main3 also becomes About_PC1_Gradient for the user theme.
    ''' </summary>
    Public Align_Main3 As Integer = GetSetting("WiFiSiStr", "Options", "Align_Main3", 1)
    ''' <summary>
    ''' Align_Sub1 is the only alignment setting here whose default is 0.
    ''' </summary>
    Public Align_Sub1 As Integer = GetSetting("WiFiSiStr", "Options", "Align_Sub1", 0)
    ''' <summary>
    ''' Align_Sub2 defaults to 1, like Align_Main0, Align_Main3, Align_Buttons and Align_Tips.
    ''' </summary>
    Public Align_Sub2 As Integer = GetSetting("WiFiSiStr", "Options", "Align_Sub2", 1)
    ''' <summary>
    ''' Align_Buttons also becomes About_BT1_Gradient for the user theme, so changing its range
    ''' changes that gradient too.
    ''' </summary>
    Public Align_Buttons As Integer = GetSetting("WiFiSiStr", "Options", "Align_Buttons", 1)
    ''' <summary>
    ''' Align_Tips is loaded with the others. This module does not copy it into any colour or
    ''' gradient field, unlike Align_Main3 and Align_Buttons.
    ''' </summary>
    Public Align_Tips As Integer = GetSetting("WiFiSiStr", "Options", "Align_Tips", 1)
    ''' <summary>
    ''' This setting is read under the application name WiFiSiStr_User_Themes, a different registry
    ''' key from every other setting in this module.
    ''' </summary>
    Public Include_User_Style As Boolean = GetSetting("WiFiSiStr_User_Themes", "Options", "Include_User_Style", False)
    ''' <summary>
    ''' This is set only by the theme "11" branch and stays 0 before that. About_PC1_BckCol1 and
    ''' About_PC1_BckCol2 are also set by IniUserColors.
    ''' </summary>
    Public About_PC1_Gradient As Integer
    ''' <summary>
    ''' Both About_PC1 colours hold Color.Empty until one of the two methods that assign them runs:
    ''' IniUserColors, or AboutandBalloonColors with theme "11".
    ''' </summary>
    Public About_PC1_BckCol1 As Color
    Public About_PC1_BckCol2 As Color
    ''' <summary>
    ''' TTab1 to TTab5, TTabFont and VerFont have no initializer. They stay Color.Empty until the
    ''' theme "11" branch of AboutandBalloonColors runs.
    ''' </summary>
    Public TTab1 As Color
    ''' <summary>
    ''' TTab2 is a separate field from TTab2Font. The theme blocks set TTab2Font for every theme but
    ''' set TTab2 only for theme "11".
    ''' </summary>
    Public TTab2 As Color
    Public TTab3 As Color
    Public TTab4 As Color
    Public TTab5 As Color
    Public TTabFont As Color
    Public TTabGradient As Integer
    Public VerFont As Color
    ''' <summary>
    ''' Colours are stored as the signed 32-bit number from ToArgb and rebuilt with FromArgb. For
    ''' example SlateGray, 0xFF708090, is stored as -9404272. Every fully opaque colour is negative
    ''' because its alpha byte is 255.
    ''' </summary>
    Public TTab2Font As Color = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "TTab2Font", Color.SlateGray.ToArgb))
    '##BT1
    Public About_BT1_Gradient As Integer = GetSetting("WiFiSiStr", "Options", "About_BT1_Gradient", 1)
    ''' <summary>
    ''' A colour rebuilt by FromArgb is not equal under = or Equals to the named colour with the
    ''' same ARGB, so compare such values through ToArgb. AboutandBalloonColors overwrites all four
    ''' About_BT1 fields, so these loaded values hold only until it first runs.
    ''' </summary>
    Public About_BT1_BckCol1 As Color = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "About_BT1_BckCol1", Color.SlateGray.ToArgb))
    ''' <summary>
    ''' These loaded colours use their own registry keys, separate from the UserColor keys. Theme
    ''' "11" later replaces BckCol2 with UserColor(2) and BckCol1 with UserColor(1).
    ''' </summary>
    Public About_BT1_BckCol2 As Color = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "About_BT1_BckCol2", Color.SlateGray.ToArgb))
    ''' <summary>
    ''' About_BT1_Forecolor loads with SlateGray as its default, but every branch of the second
    ''' theme block replaces it. Theme "0", for example, sets Black.
    ''' </summary>
    Public About_BT1_Forecolor As Color = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "About_BT1_Forecolor", Color.SlateGray.ToArgb))

    '###OPTIONS
    Public MainWiFiSiStrScreenVisible As Boolean = GetSetting("WiFiSiStr", "Options", "MainWiFiSiStrScreenVisible", True)
    ''' <summary>
    ''' The value is read as text and converted to Boolean, with True as the default, so a missing
    ''' key gives True.
    ''' </summary>
    Public TrayIconAnimate As Boolean = GetSetting("WiFiSiStr", "Options", "TrayIconAnimate", True)
    ''' <summary>
    ''' These display flags start False on every run and are not stored.
    ''' </summary>
    Public UserThemesDisplayed As Boolean = False
    Public SettingsScreenDisplayed As Boolean = False
    Public AboutScreenDisplayed As Boolean = False
    ''' <summary>
    ''' ShowTrayMessage sits among the unstored display flags, but it is loaded from the registry
    ''' and defaults to True.
    ''' </summary>
    Public ShowTrayMessage As Boolean = GetSetting("WiFiSiStr", "Options", "ShowTrayMessage", True)
    ''' <summary>
    ''' LanguageIsChanging is not stored and starts False on every run.
    ''' </summary>
    Public LanguageIsChanging As Boolean = False
    'Update
    Public UpdateMessage As String
    ''' <summary>
    ''' The update message flags are not stored and start False on every run.
    ''' </summary>
    Public UpdateMessageChecking As Boolean = False
    Public UpdateMessageReached As Boolean = False
    ''' <summary>
    ''' RequestToClose is not stored either and starts False on every run.
    ''' </summary>
    Public RequestToClose As Boolean = False
    'Opacity
    Public UseTransparency As Boolean = GetSetting("WiFiSiStr", "Options", "UseTransparency", False)
    ''' <summary>
    ''' MainFormOpacity is not the same value as WifiOpacity. This one is an Integer defaulting to
    ''' 70, while WifiOpacity is a Double defaulting to 1.0.
    ''' </summary>
    Public MainFormOpacity As Integer = GetSetting("WiFiSiStr", "Options", "MainFormOpacity", 70)
    ''' <summary>
    ''' ActualOpaque has no initializer and is not loaded, so it is 0 until assigned.
    ''' </summary>
    Public ActualOpaque As Integer
    ''' <summary>
    ''' Starts False on every run. Only UseOpaqueonHover below is stored.
    ''' </summary>
    Public OpaqueonHoverActive As Boolean = False
    ''' <summary>
    ''' UseOpaqueonHover and OpaqueonHoverDelay are stored settings with defaults of True and 5.
    ''' Both go through the same text-to-value conversion as the other loaded fields, and both throw
    ''' on load if the stored text cannot be converted.
    ''' </summary>
    Public UseOpaqueonHover As Boolean = GetSetting("WiFiSiStr", "Options", "UseOpaqueonHover", True)
    Public OpaqueonHoverDelay As Integer = GetSetting("WiFiSiStr", "Options", "OpaqueonHoverDelay", 5)

    '###CALIBRAGE
    'Max-Min
    Public StatValMin As Integer = GetSetting("WiFiSiStr", "Options", "StatValMin", 0)
    ''' <summary>
    ''' StatValMin, StatValMax and StatValAverage all default to 0, so the three are equal before
    ''' any value is stored.
    ''' </summary>
    Public StatValMax As Integer = GetSetting("WiFiSiStr", "Options", "StatValMax", 0)
    Public StatValAverage As Integer = GetSetting("WiFiSiStr", "Options", "StatValAverage", 0)
    ''' <summary>
    ''' StatValNow and TempVal are not stored and are reset to 0 on every run.
    ''' </summary>
    Public StatValNow As Integer = 0
    Public TempVal As Integer = 0
    'AVG Max-Min
    Public StatAvValMin As Integer = GetSetting("WiFiSiStr", "Options", "StatAvValMin", 0)
    ''' <summary>
    ''' The average range uses its own keys, separate from the StatVal keys above. Both of its ends
    ''' also default to 0.
    ''' </summary>
    Public StatAvValMax As Integer = GetSetting("WiFiSiStr", "Options", "StatAvValMax", 0)
    '###FIN CALIBRAGE

    '### EXPORT ###
    Public WExport_Use As Boolean = GetSetting("WiFiSiStr", "Options", "WExport_Use", False)
    ''' <summary>
    ''' WExport_Delay defaults to 2 and is converted to Integer on load.
    ''' </summary>
    Public WExport_Delay As Integer = GetSetting("WiFiSiStr", "Options", "WExport_Delay", 2)
    ''' <summary>
    ''' WExport_Average and WExport_Separate default to True, while WExport_Use and WExport_AutoStop
    ''' default to False. With no stored keys, export is off and the other two choices are preset.
    ''' </summary>
    Public WExport_Average As Boolean = GetSetting("WiFiSiStr", "Options", "WExport_Average", True)
    Public WExport_Separate As Boolean = GetSetting("WiFiSiStr", "Options", "WExport_Separate", True)
    Public WExport_AutoStop As Boolean = GetSetting("WiFiSiStr", "Options", "WExport_AutoStop", False)

    '###Signal Alert
    Public SA_Use As Boolean = GetSetting("WiFiSiStr", "Options", "SA_Use", False)
    ''' <summary>
    ''' The three SA_Use flags default to False, so alerts stay off until a value is stored.
    ''' </summary>
    Public SA_Use_Up As Boolean = GetSetting("WiFiSiStr", "Options", "SA_Use_Up", False)
    Public SA_Use_Average As Boolean = GetSetting("WiFiSiStr", "Options", "SA_Use_Average", False)
    ''' <summary>
    ''' SA_DayOnly is the only alert flag that defaults to True.
    ''' </summary>
    Public SA_DayOnly As Boolean = GetSetting("WiFiSiStr", "Options", "SA_DayOnly", True)
    ''' <summary>
    ''' The default is text that is converted to DateTime when the module loads. Stored text that
    ''' cannot be read as a date makes that conversion throw.
    ''' </summary>
    Public SA_DayStart As DateTime = GetSetting("WiFiSiStr", "Options", "SA_DayStart", "#09:00 AM#")
    ''' <summary>
    ''' SA_DayEnd is converted the same way as SA_DayStart, with an evening default. With both
    ''' defaults, the end falls ten hours after the start.
    ''' </summary>
    Public SA_DayEnd As DateTime = GetSetting("WiFiSiStr", "Options", "SA_DayEnd", "#07:00 PM#")
    ''' <summary>
    ''' An empty path means the bundled sound file is played instead; see PlayLowSound.
    ''' </summary>
    Public SA_UserSound_Low As String = GetSetting("WiFiSiStr", "Options", "SA_UserSound_Low", "")
    ''' <summary>
    ''' SA_UserSound_Up works like SA_UserSound_Low: empty text selects the bundled sound in
    ''' PlayUpSound.
    ''' </summary>
    Public SA_UserSound_Up As String = GetSetting("WiFiSiStr", "Options", "SA_UserSound_Up", "")
    ''' <summary>
    ''' The defaults put the low limit at -80, which is 10 below the upper limit of -70.
    ''' </summary>
    Public SA_Limit_Low As Double = GetSetting("WiFiSiStr", "Options", "SA_Limit_Low", -80)
    ''' <summary>
    ''' Both limits are Doubles converted from text, so a stored value with a fraction keeps its
    ''' fraction, unlike the Integer fields above.
    ''' </summary>
    Public SA_Limit_Up As Double = GetSetting("WiFiSiStr", "Options", "SA_Limit_Up", -70)
    ''' <summary>
    ''' This flag is not stored and starts False on every run.
    ''' </summary>
    Public SA_SignalDown As Boolean = False
    ''' <summary>
    ''' Both are read as text and converted to Boolean. SA_Limits_Levels_Display defaults to True,
    ''' and SA_Use_Themes below defaults to False.
    ''' </summary>
    Public SA_Limits_Levels_Display As Boolean = GetSetting("WiFiSiStr", "Options", "SA_Limits_Levels_Display", True)
    Public SA_Use_Themes As Boolean = GetSetting("WiFiSiStr", "Options", "SA_Use_Themes", False)
    ''' <summary>
    ''' The default of -100 lies below both alert limits.
    ''' </summary>
    Public MainPB_MinimalValue As Integer = GetSetting("WiFiSiStr", "Options", "MainPB_MinimalValue", -100)

    ''' <summary>
    ''' Plays the bundled low-signal sound, or the file named in SA_UserSound_Low when one is set. A
    ''' failure raised by the call shows a warning and does not reach the caller.
    ''' </summary>
    Public Sub PlayLowSound()
        ' StartupPath is the folder of the running executable and has no trailing separator. That
        ' is why the relative path below begins with a backslash.
        ' The handler covers only the lines after this one.
        On Error GoTo ErrHandler
        ' The two tests are complementary, so exactly one call runs. Nothing and "" both count as
        ' unset, because Nothing = "" is True for VB strings.
        If SA_UserSound_Low = "" Then Call Sound.PlaySound(Application.StartupPath & "\Resource\Sounds\SignalLow.wav", 1, Sound.SND_ASYNC)
        ' A user path is passed to PlaySound as given, with no check here that the file exists.
        ' SND_ASYNC lets the call return before the sound ends, so the caller is not held up while
        ' it plays.
        If SA_UserSound_Low <> "" Then Call Sound.PlaySound(SA_UserSound_Low, 1, Sound.SND_ASYNC)
        ' Exit Sub ends the normal path before the label below. Without it, every successful call
        ' would fall into the handler and show the warning.
        Exit Sub
' Execution reaches this label only through On Error. After the box is closed the sub ends, and
' the error does not reach the caller.
ErrHandler:
        ' ServiceNotification shows the box on the active desktop without an owner window.
        MessageBox.Show("There was an error - Unable to play the sound alert", "WiFi SiStr", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
    End Sub

    ''' <summary>
    ''' Same rules as PlayLowSound, using SignalUp.wav and SA_UserSound_Up.
    ''' </summary>
    Public Sub PlayUpSound()
        ' The handler covers both PlaySound calls below, so a failure raised by either one ends in
        ' the same warning.
        On Error GoTo ErrHandler
        ' The bundled file differs from the one in PlayLowSound only in its name. Both files
        ' resolve to the same Resource\Sounds folder under StartupPath.
        If SA_UserSound_Up = "" Then Call Sound.PlaySound(Application.StartupPath & "\Resource\Sounds\SignalUp.wav", 1, Sound.SND_ASYNC)
        ' A user path goes to PlaySound unchanged, with no check here that the file exists.
        If SA_UserSound_Up <> "" Then Call Sound.PlaySound(SA_UserSound_Up, 1, Sound.SND_ASYNC)
        Exit Sub
ErrHandler:
        ' The warning is fixed English text, not taken from LangStrings, so it does not follow the
        ' chosen language. ServiceNotification shows it without an owner window.
        MessageBox.Show("There was an error - Unable to play the sound alert", "WiFi SiStr", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
    End Sub

    ''' <summary>
    ''' Sets the About and balloon colours for SelectedTheme. Themes "0" to "10" use fixed colours.
    ''' Theme "11" copies them from UserColor and from alignment settings, so IniUserColors must run
    ''' first or every copied colour is Color.Empty. Any other value, including "", gets exactly the
    ''' colours of theme "0".
    ''' </summary>
    Public Sub AboutandBalloonColors()
        ' The first block sets the text colour TTab2Font and the button gradient mode. Worked
        ' example: SelectedTheme "3" gives TTab2Font Crimson here, About_BT1_Forecolor Black in
        ' the second block, and BckCol2 Fuchsia with BckCol1 SpringGreen in the third.
        Select Case SelectedTheme
            ' Theme "0" sets the same TTab2Font and gradient as themes "4", "9", "10" and Case
            ' Else, namely Black and 1.
            Case "0"
                TTab2Font = Color.Black
                About_BT1_Gradient = 1
            Case "1"
                TTab2Font = Color.SaddleBrown
                About_BT1_Gradient = 1
            ' Theme "2" uses Khaki for both TTab2Font and the button text colour, on a Firebrick
            ' and Black button background.
            Case "2"
                TTab2Font = Color.Khaki
                About_BT1_Gradient = 1
            Case "3"
                TTab2Font = Color.Crimson
                About_BT1_Gradient = 1
            Case "4"
                TTab2Font = Color.Black
                About_BT1_Gradient = 1
            Case "5"
                TTab2Font = Color.DarkKhaki
                About_BT1_Gradient = 1
            ' Themes "6" and "7" share TTab2Font LightSteelBlue and the text colour Lavender. They
            ' differ only in the button background, where BckCol1 and BckCol2 are swapped between
            ' them.
            Case "6"
                TTab2Font = Color.LightSteelBlue
                About_BT1_Gradient = 1
            Case "7"
                TTab2Font = Color.LightSteelBlue
                About_BT1_Gradient = 1
            Case "8"
                TTab2Font = Color.Crimson
                About_BT1_Gradient = 1
            Case "9"
                TTab2Font = Color.Black
                About_BT1_Gradient = 1
            Case "10"
                TTab2Font = Color.Black
                About_BT1_Gradient = 1
            ' The user theme copies from UserColor at the moment of the call. If IniUserColors
            ' reloads the array or other code edits it, this sub must run again to pick up the new
            ' colours.
            Case "11"
                ' UserColor(3) loads as Black when nothing is stored, so an unsaved user theme
                ' gets the same TTab2Font as theme "0".
                TTab2Font = UserColor(3)
                ' For the user theme, the gradient mode comes from Align_Buttons instead of the
                ' fixed 1 used by all other themes.
                About_BT1_Gradient = Align_Buttons
            ' Case Else also catches Nothing, since Nothing matches none of the text labels above.
            Case Else
                TTab2Font = Color.Black
                About_BT1_Gradient = 1
        End Select
        ' Three separate Select blocks test the same value. A new theme needs a Case in each
        ' block, or it takes that block's Case Else.
        Select Case SelectedTheme
            ' The second block sets only the button text colour, About_BT1_Forecolor.
            Case "0"
                About_BT1_Forecolor = Color.Black
            Case "1"
                About_BT1_Forecolor = Color.Khaki
            Case "2"
                About_BT1_Forecolor = Color.Khaki
            Case "3"
                About_BT1_Forecolor = Color.Black
            Case "4"
                About_BT1_Forecolor = Color.Lavender
            Case "5"
                About_BT1_Forecolor = Color.Khaki
            Case "6"
                About_BT1_Forecolor = Color.Lavender
            Case "7"
                About_BT1_Forecolor = Color.Lavender
            Case "8"
                ' Theme "8" is the only theme that uses DarkOrange for the button text.
                About_BT1_Forecolor = Color.DarkOrange
            Case "9"
                About_BT1_Forecolor = Color.Lavender
            Case "10"
                About_BT1_Forecolor = Color.Lavender
            Case "11"
                ' UserColor(4) is also copied to TTabFont in the third block.
                About_BT1_Forecolor = UserColor(4)
            Case Else
                About_BT1_Forecolor = Color.Black
        End Select
        ' The third block sets the button background pair. For theme "11" it also fills the
        ' About_PC1 and tab colour fields, which no other branch touches.
        Select Case SelectedTheme
            Case "0"
                ' Theme "0" uses the same background pair as Case Else: SlateGray in BckCol2 and
                ' LightCyan in BckCol1.
                About_BT1_BckCol2 = Color.SlateGray
                About_BT1_BckCol1 = Color.LightCyan
            Case "1"
                About_BT1_BckCol2 = Color.Black
                About_BT1_BckCol1 = Color.Khaki
            Case "2"
                About_BT1_BckCol2 = Color.Black
                About_BT1_BckCol1 = Color.Firebrick
            Case "3"
                About_BT1_BckCol2 = Color.Fuchsia
                About_BT1_BckCol1 = Color.SpringGreen
            Case "4"
                About_BT1_BckCol2 = Color.Black
                About_BT1_BckCol1 = Color.DodgerBlue
            Case "5"
                About_BT1_BckCol2 = Color.SaddleBrown
                About_BT1_BckCol1 = Color.Black
            ' Theme "6" puts SlateGray in BckCol2 and Black in BckCol1, and theme "7" below
            ' reverses them.
            Case "6"
                About_BT1_BckCol2 = Color.SlateGray
                About_BT1_BckCol1 = Color.Black
            Case "7"
                About_BT1_BckCol2 = Color.Black
                About_BT1_BckCol1 = Color.SlateGray
            Case "8"
                About_BT1_BckCol2 = Color.Black
                About_BT1_BckCol1 = Color.DarkSlateGray
            Case "9"
                About_BT1_BckCol2 = Color.Black
                About_BT1_BckCol1 = Color.LightCyan
            Case "10"
                About_BT1_BckCol2 = Color.Black
                About_BT1_BckCol1 = Color.Red
            Case "11"
                ' BckCol1 takes UserColor(1) and BckCol2 takes UserColor(2). About_PC1 below takes
                ' them the other way round.
                About_BT1_BckCol2 = UserColor(2)
                ' With no stored user colours, UserColor(1) is LightCyan and UserColor(2) is
                ' SlateGray. Theme "11" therefore starts with the same button background as theme
                ' "0".
                About_BT1_BckCol1 = UserColor(1)
                'ColorGradient1 & 2 are used for About_PC1 !
                About_PC1_Gradient = Align_Main3
                ' With the default colours, the swapped copy leaves About_PC1_BckCol1 SlateGray
                ' and About_PC1_BckCol2 LightCyan.
                About_PC1_BckCol1 = UserColor(2)
                About_PC1_BckCol2 = UserColor(1)
                ' With no stored values, the tab colours load as SlateGray, Black, SlateGray,
                ' Lavender and LightCyan for TTab1 to TTab5.
                TTab1 = UserColor(10)
                TTab2 = UserColor(11)
                TTab3 = UserColor(12)
                ' The tab colours use UserColor 10, 11, 12, 14 and 15. Index 13 is not used.
                TTab4 = UserColor(14)
                TTab5 = UserColor(15)
                TTabFont = UserColor(4)
                ' VerFont takes UserColor(5), which defaults to SlateGray.
                VerFont = UserColor(5)
            ' Case Else and the fixed themes leave TTab1 to TTab5, TTabFont, VerFont and the
            ' About_PC1 fields untouched. After a switch away from theme "11", those fields still
            ' hold the user colours.
            Case Else
                About_BT1_BckCol2 = Color.SlateGray
                About_BT1_BckCol1 = Color.LightCyan
        End Select
    End Sub

    ''' <summary>
    ''' Opens the help file next to the executable with the program associated with .mht files. A
    ''' missing file or association raises an error, and the handler turns it into the message
    ''' below.
    ''' </summary>
    Public Sub StartHelpFile()
        ' On Error GoTo sends any error from Process.Start to the handler, so no exception from
        ' this sub reaches the caller.
        On Error GoTo ErrHandler
        ' Call discards the Process object that Start returns. The viewer runs on its own, and
        ' this sub does not wait for it.
        Call Process.Start(Application.StartupPath & "\wifisistr_help.mht")
        ' Exit Sub stops the successful path before the handler. Without it, every call would also
        ' show the error box.
        Exit Sub
ErrHandler:
        ' The message is fixed English text, not taken from LangStrings, so it appears in English
        ' whatever DefaultLang holds.
        MessageBox.Show("There was an error while loading the Help file." & vbNewLine & vbNewLine & _
        "Try first to exit and restart WiFi SiStr." & vbNewLine & _
        "If the problem persists, maybe the file is corrupted or missing." & vbNewLine & _
        "You should then uninstall and reinstall WiFi SiStr in order to try to fix this problem." & vbNewLine & vbNewLine & _
        "If it still not working, please report the issue. (support@vendor.example)", "WiFi SiStr", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    'IniUserColors
    Public Sub IniUserColors()
        ' The key is "UserColor" plus the index. Str(9) returns " 9" with a leading space kept for
        ' the sign, and Trim drops it, so the key is "UserColor9". Without the Trim the key would
        ' be "UserColor 9" and no stored value would be found.
        UserColor(9) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(9)), Color.SlateGray.ToArgb))
        ' Each default is a signed ARGB number. LightCyan, 0xFFE0FFFF, reads back as -2031617, and
        ' Black as -16777216. Stored text that is not an integer makes the conversion throw, and
        ' nothing in this sub catches it.
        UserColor(1) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(1)), Color.LightCyan.ToArgb))
        ' Indices 1 to 8 follow the same key pattern, for example "UserColor2". The order of these
        ' reads does not matter, because each line touches only its own key and its own array
        ' slot.
        UserColor(2) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(2)), Color.SlateGray.ToArgb))
        UserColor(3) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(3)), Color.Black.ToArgb))
        ' Index 4 defaults to Black, like index 3. Both feed text colours in the theme "11" branch
        ' of AboutandBalloonColors.
        UserColor(4) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(4)), Color.Black.ToArgb))
        UserColor(5) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(5)), Color.SlateGray.ToArgb))
        UserColor(6) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(6)), Color.SlateGray.ToArgb))
        UserColor(7) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(7)), Color.SlateGray.ToArgb))
        ' Index 8 defaults to LightCyan. The theme "11" branch of AboutandBalloonColors reads none
        ' of indices 6 to 9.
        UserColor(8) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(8)), Color.LightCyan.ToArgb))
        ' Str(10) gives " 10", so Trim yields the key "UserColor10". The same holds for every
        ' two-digit index below.
        UserColor(10) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(10)), Color.SlateGray.ToArgb))
        UserColor(11) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(11)), Color.Black.ToArgb))
        UserColor(12) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(12)), Color.SlateGray.ToArgb))
        ' Index 13 is skipped here, so UserColor(13), like UserColor(0) and UserColor(16), keeps
        ' whatever it held, which is Color.Empty before any assignment.
        UserColor(14) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(14)), Color.Lavender.ToArgb))
        ' Calling this sub again reloads every listed slot from the registry. That replaces any
        ' colour put into the array since it was last saved.
        UserColor(15) = Color.FromArgb(GetSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(15)), Color.LightCyan.ToArgb))
        'ColorGradient1 & 2 are used for About_PC1 !
        About_PC1_BckCol1 = UserColor(2)
        About_PC1_BckCol2 = UserColor(1)
    End Sub

    ''' <summary>
    ''' Fills the two name lists, then sets DefaultLang to the stored language name, or to English
    ''' when nothing matches. SelLanguage chooses its branch from DefaultLang afterwards. Each call
    ''' rebuilds both arrays from scratch.
    ''' </summary>
    Public Sub IniLanguages()
        ' NbrLangues + 1 gives an upper bound of 18, so slots 0 to 18 exist. Only 1 to 17 are
        ' filled below, and slots 0 and 18 stay Nothing.
        ReDim LangList(NbrLangues + 1)
        ' ReDim without Preserve discards any earlier contents, so after this call the lists hold
        ' exactly the names assigned below.
        ReDim LangListEng(NbrLangues + 1)
        ' Each English name must match, character for character, a Case label in SelLanguage and
        ' the text stored under DefaultLang. The match is case-sensitive, so "english" in the
        ' registry does not select English.
        LangListEng(1) = "Chinese"
        ' The spaced hyphen is part of the name and is matched exactly in SelLanguage.
        LangListEng(2) = "Chinese - Taiwan"
        ' The English names run in alphabetical order, and each position is the index shared by
        ' both lists. Inserting a name in the middle shifts every later index, so anything that
        ' stores an index must shift with it.
        LangListEng(3) = "Danish"
        LangListEng(4) = "Dutch"
        ' A stored value of "Dutch" matches here, at index 4.
        LangListEng(5) = "English"
        ' Index 5 is the fallback language, and it is the only entry with the same text in both
        ' lists.
        LangListEng(6) = "French"
        LangListEng(7) = "German"
        LangListEng(8) = "Greek"
        LangListEng(9) = "Italian"
        LangListEng(10) = "Japanese"
        LangListEng(11) = "Korean"
        ' This spelling is shared with the Case label in SelLanguage and with values already in
        ' the registry. It has to stay the same in all three.
        LangListEng(12) = "Norvegian"
        LangListEng(13) = "Polish"
        LangListEng(14) = "Portuguese"
        LangListEng(15) = "Russian"
        LangListEng(16) = "Spanish"
        LangListEng(17) = "Swedish"
        ' LangList holds each language's own name at the same index as its English name in
        ' LangListEng. For example, index 7 is German in LangListEng and Deutsch here.
        LangList(1) = "汉语"
        ' This native name keeps the spaced hyphen that the English name at the same index uses.
        LangList(2) = "漢語 - 臺灣"
        LangList(3) = "Dansk"
        LangList(4) = "Nederlands"
        ' English keeps the same text here as in LangListEng.
        LangList(5) = "English"
        LangList(6) = "Français"
        LangList(7) = "Deutsch"
        LangList(8) = "Ελληνικά"
        LangList(9) = "Italiano"
        LangList(10) = "日本語"
        LangList(11) = "한국어"
        LangList(12) = "Norsk"
        LangList(13) = "Polski"
        LangList(14) = "Português"
        LangList(15) = "Русско"
        LangList(16) = "Español"
        LangList(17) = "Svenska"

        ' i counts from 1 because slot 0 of LangListEng is never filled.
        Dim i As Integer
        ' The loop stops at the first equal name, so at most one index can match. A stored
        ' "French" matches at i = 6. A stored "french" matches nothing and falls through to
        ' English.
        For i = 1 To NbrLangues
            ' The registry is read again on every pass through the loop. A missing key gives "",
            ' which matches none of the 17 filled names and leads to the English fallback below.
            If LangListEng(i) = GetSetting("WiFiSiStr", "Options", "DefaultLang", "") Then
                ' The value copied is the list entry, which at this point equals the stored text
                ' exactly.
                DefaultLang = LangListEng(i)
                ' DefaultLanguage becomes 1 on every path, so it does not show which language was
                ' found. The choice travels only in DefaultLang.
                DefaultLanguage = 1
                ' Exit Sub skips the fallback below, which would otherwise overwrite the match
                ' with English.
                Exit Sub
            End If
        Next i
        ' This is the fallback for a missing or unrecognised stored name. After it, DefaultLang
        ' always matches a Case in SelLanguage.
        DefaultLanguage = 1
        ' Because DefaultLang is set to English here, SelLanguage always has a branch to run after
        ' this sub.
        DefaultLang = "English"
    End Sub

    Public Sub LangDefine()


    End Sub

    'STRINGS
    Public Function SelLanguage()
        ' The match is exact and case-sensitive, and there is no Case Else. An unknown DefaultLang
        ' leaves LangStrings as they were, which is Nothing in every slot before the first
        ' successful call. Running IniLanguages first guarantees DefaultLang holds one of the
        ' labels below.
        Select Case DefaultLang
            ' Each branch assigns slots 1 to 75 with the same meaning, so a change of language
            ' replaces every slot that is used. Slot 0 is never written.
            Case "English"
                ' Entry 1 is the text PrevInstance shows before a second copy ends.
                LangStrings(1) = "WiFi SiStr is already running on this computer." & vbNewLine & vbNewLine & _
                    "This instance will now close..."
                ' vbNewLine is a carriage return and line feed pair, so two in a row leave one
                ' blank line between paragraphs of the welcome text.
                LangStrings(2) = "Thank you for using WiFi SiStr..." & vbNewLine & vbNewLine & _
                                 "If you have questions, comments, bugs reports..., do not hesitate to contact us." & vbNewLine & _
                                 "All necessary links are included in the application." & vbNewLine & vbNewLine & vbNewLine & _
                                 "Note that this message and http://www.vendor.example/ are automatically launched at first run only." & vbNewLine & vbNewLine & _
                                 "Enjoy..."
                ' Entry 3 is the title that goes with the welcome text in entry 2.
                LangStrings(3) = "WiFi SiStr - Welcome Message"
                ' Entries 4 and 5 are short headings. Their choices follow as entries 6 to 8 for
                ' size and entries 9 to 11 for speed.
                LangStrings(4) = "Display Size"
                LangStrings(5) = "Refresh Speed"
                LangStrings(6) = "Small"
                LangStrings(7) = "Medium"
                LangStrings(8) = "Large"
                LangStrings(9) = "Slow"
                LangStrings(10) = "Normal"
                LangStrings(11) = "Fast"
                ' Entries 12 to 15 are short labels. Entries 36 and 40 to 42 hold the longer text
                ' for the same four items, in the same order.
                LangStrings(12) = "Display Value"
                LangStrings(13) = "Start With System"
                LangStrings(14) = "Always on Top"
                LangStrings(15) = "Show Tips"
                ' Entry 16 labels the language choice, and entry 47 holds its longer form.
                LangStrings(16) = "Language"
                ' Entries 17 and 18 are short labels whose longer forms are entries 51 and 52.
                LangStrings(17) = "Visit vendor.example"
                LangStrings(18) = "E-mail Contact"
                ' Entry 19 is the heading for the four magnet levels that follow.
                LangStrings(19) = "Magnets Strength"
                ' Entries 20 to 23 label four magnet levels, and entries 43 to 46 describe the
                ' same four levels in the same order.
                LangStrings(20) = "Off"
                LangStrings(21) = "Soft"
                LangStrings(22) = "Regular"
                LangStrings(23) = "Strong"
                ' Entries 24 to 26 are short labels. Entries 48 to 50 hold the longer text for the
                ' same three, in the same order.
                LangStrings(24) = "Check Updates"
                LangStrings(25) = "Exit WiFi SiStr"
                ' Entry 26 closes a window, while entry 25 is the label for leaving the program,
                ' so the two are not interchangeable.
                LangStrings(26) = "Close"
                ' In every language, entries 27 to 30 are, in order: server unreachable, a new
                ' version, already the latest, and a newer version available.
                LangStrings(27) = "WiFi SiStr couldn't reach the server." & vbNewLine & vbNewLine & _
                                  "Check your Internet connection, your security settings or try again later..."
                ' Entries 28 and 30 end with the same second line and differ only in their first
                ' line.
                LangStrings(28) = "There is a new version of WiFi SiStr." & vbNewLine & _
                                  "You can download it on the website."
                ' Entry 29 is the only update message without a line break.
                LangStrings(29) = "You’re using the latest version of WiFi SiStr."
                LangStrings(30) = "A newer version of WiFi SiStr is available." & vbNewLine & _
                                  "You can download it on the website."
                ' Entry 31 is a window title, built like entry 3 from the product name, a dash and
                ' a word.
                LangStrings(31) = "WiFi SiStr - Settings"
                ' Entry 32 is a single hint. A branch may split it over two lines with vbNewLine,
                ' so whatever shows it must allow for that.
                LangStrings(32) = "Right Click for Settings..."
                ' Entries 33 to 35 describe the sizes in entries 6 to 8, in the same order.
                LangStrings(33) = "Small Progress Bar..."
                LangStrings(34) = "Medium Progress Bar..."
                LangStrings(35) = "Large Progress Bar..."
                LangStrings(36) = "Display Signal Value on Control..."
                ' Entries 37 to 39 describe the three refresh choices in the same order as entries
                ' 9 to 11, Slow, Normal and Fast: one second, 500 ms and 100 ms.
                LangStrings(37) = "Refreshes each second..."
                LangStrings(38) = "Refreshes each 500 ms..."
                LangStrings(39) = "Refreshes each 100 ms..."
                LangStrings(40) = "Start WiFi SiStr at system start..."
                LangStrings(41) = "WiFi SiStr always visible..."
                LangStrings(42) = "Display Tips on Controls..."
                LangStrings(43) = "Turn Off Magnetic Screen Borders..."
                LangStrings(44) = "Soft Magnetic Screen Borders..."
                LangStrings(45) = "Regular Magnetic Screen Borders..."
                LangStrings(46) = "Strong Magnetic Screen Borders..."
                LangStrings(47) = "Language Selector"
                LangStrings(48) = "Check for Updates online automatically..."
                LangStrings(49) = "Exit WiFi SiStr..."
                LangStrings(50) = "Close the settings window..."
                LangStrings(51) = "Visit vendor.example..."
                LangStrings(52) = "Send vendor.example an e-mail..."
                ' Entry 53 is the language's name in that language. It equals the LangList entry
                ' for the same language in IniLanguages.
                LangStrings(53) = "English"
                ' Entries 54 and 55 are the agree and disagree answers, in that order in every
                ' branch.
                LangStrings(54) = "I agree"
                LangStrings(55) = "I do not agree"
                ' Entries 56 to 58 are the headings Theme, Options and Style. Entries 59 and 60
                ' are the two style choices.
                LangStrings(56) = "Theme"
                ' Entries 57 and 65 hold similar words in several branches, but they are separate
                ' slots, so each can change without touching the other.
                LangStrings(57) = "Options"
                LangStrings(58) = "Style"
                LangStrings(59) = "Broken"
                LangStrings(60) = "Solid"
                ' Entries 61 to 66 are standalone labels with no longer partner entry.
                LangStrings(61) = "Help"
                LangStrings(62) = "Enable Signal Check"
                LangStrings(63) = "User Themes"
                LangStrings(64) = "About..."
                LangStrings(65) = "Settings"
                LangStrings(66) = "Please wait..."
                ' Entries 67 to 75 hold the opacity options and exist in all 17 branches like the
                ' rest.
                LangStrings(67) = "Opacity"
                ' Entries 68 and 69 are short labels whose descriptions follow at entries 70 and
                ' 71. Entry 72 describes the opacity value itself.
                LangStrings(68) = "Define"
                LangStrings(69) = "Slider"
                LangStrings(70) = "Use a defined opacity..."
                LangStrings(71) = "Use a slider instead of spin buttons..."
                LangStrings(72) = "Define the main screen opacity..."
                ' Entry 73 is the short label for the hover option. Entries 74 and 75 describe
                ' that option and its delay.
                LangStrings(73) = "Opaque on hover"
                LangStrings(74) = "Disable transparency on hover..."
                LangStrings(75) = "Define the opacity delay (in sec.)..."
            ' This label matches LangListEng(7). The Case order does not follow the list order,
            ' which is harmless because each label is distinct and Select Case runs only the first
            ' match.
            Case "German"
                LangStrings(1) = "WiFi SiStr läuft bereits auf Ihrem Computer." & vbNewLine & vbNewLine & _
                "Das Programm wird nun beendet..."
                LangStrings(2) = "Danke, dass Sie WiFi SiStr verwenden..." & vbNewLine & vbNewLine & _
                "Wenn Sie Fragen, Anregungen oder Verbesserungsvorschläge haben oder einen Fehler gefunden haben, schicken Sie uns bitte eine E-Mail." & vbNewLine & _
                "Alle wichtigen Links finden Sie im Programm." & vbNewLine & vbNewLine & vbNewLine & _
                "Beachten Sie, dass diese Nachricht und http://www.vendor.example/ nur das erste Mal automatisch angezeigt werden." & vbNewLine & vbNewLine & _
                "Viel Spaß..."
                LangStrings(3) = "WiFi SiStr – Willkommensnachricht"
                LangStrings(4) = "Größe"
                LangStrings(5) = "Aktualisierung"
                LangStrings(6) = "Klein"
                LangStrings(7) = "Mittel"
                LangStrings(8) = "Groß"
                LangStrings(9) = "Langsam"
                LangStrings(10) = "Normal"
                LangStrings(11) = "Schnell"
                LangStrings(12) = "Wert anzeigen"
                LangStrings(13) = "Autostart"
                LangStrings(14) = "Im Vordergrund"
                LangStrings(15) = "Tipps zeigen"
                LangStrings(16) = "Sprache"
                LangStrings(17) = "Gehe zu vendor.example"
                LangStrings(18) = "E-Mail"
                LangStrings(19) = "Magnetstärke"
                LangStrings(20) = "Aus"
                LangStrings(21) = "Weich"
                LangStrings(22) = "Normal"
                LangStrings(23) = "Stark"
                LangStrings(24) = "Updates überprüfen"
                LangStrings(25) = "WiFi SiStr beenden"
                LangStrings(26) = "Schließen"
                LangStrings(27) = "WiFi SiStr konnte den Server nicht erreichen." & vbNewLine & vbNewLine & _
                "Überprüfen Sie Ihre Internetverbindung, Ihre Sicherheitseinstellungen, oder probieren Sie es später erneut..."
                LangStrings(28) = "Es gibt eine neue Version von WiFi SiStr." & vbNewLine & _
                "Sie können Sie auf der Webseite herunterladen."
                LangStrings(29) = "Sie verwenden bereits die neueste Version von WiFi SiStr."
                LangStrings(30) = "Eine neue Version von WiFi SiStr ist verfügbar." & vbNewLine & _
                "Sie können Sie auf der Webseite herunterladen."
                LangStrings(31) = "WiFi SiStr – Einstellungen"
                LangStrings(32) = "Rechts klicken für Einstellungen"
                LangStrings(33) = "Kleine Fortschrittsanzeige"
                LangStrings(34) = "Mittlere Fortschrittsanzeige"
                LangStrings(35) = "Große Fortschrittsanzeige"
                LangStrings(36) = "Signalstärke neben dem Balken anzeigen"
                LangStrings(37) = "Aktualisiert jede Sekunde"
                LangStrings(38) = "Aktualisiert alle 500ms"
                LangStrings(39) = "Aktualisiert alle 100ms"
                LangStrings(40) = "Startet WiFi SiStr beim Systemstart"
                LangStrings(41) = "WiFi SiStr bleibt immer sichtbar"
                LangStrings(42) = "Tipps über den Steuerelementen zeigen"
                LangStrings(43) = "Magnet abschalten"
                LangStrings(44) = "Schwacher Magnet"
                LangStrings(45) = "Normaler Magnet"
                LangStrings(46) = "Starker Magnet"
                LangStrings(47) = "Sprachauswahl"
                LangStrings(48) = "Updates online überprüfen"
                LangStrings(49) = "WiFi SiStr beenden"
                LangStrings(50) = "Einstellungen schließen"
                LangStrings(51) = "vendor.example anzeigen"
                LangStrings(52) = "vendor.example eine E-Mail schreiben"
                LangStrings(53) = "Deutsch"
                LangStrings(54) = "Ich stimme zu"
                LangStrings(55) = "Ich stimme nicht zu"
                LangStrings(56) = "Thema"
                LangStrings(57) = "Einstellungen"
                LangStrings(58) = "Stil"
                LangStrings(59) = "Balken"
                LangStrings(60) = "Durchgehend"
                LangStrings(61) = "Hilfe"
                LangStrings(62) = "Freigabesignal-überprüfung"
                LangStrings(63) = "Benutzer-Themen"
                LangStrings(64) = "Über..."
                LangStrings(65) = "Einstellungen"
                LangStrings(66) = "Bitte Wartezeit…"
                LangStrings(67) = "Opazität"
                LangStrings(68) = "Definieren"
                LangStrings(69) = "Schweber"
                LangStrings(70) = "Eine definierte Opazität verwenden…"
                LangStrings(71) = "Einen Schweber anstelle von der Drehbeschleunigung benutzen knöpft…"
                LangStrings(72) = "Die Opazität definieren…"
                LangStrings(73) = "Automatische Opazität"
                LangStrings(74) = "Opazität auf Bewegungen aktivieren..."
                LangStrings(75) = "Die Opazität definieren verzögert..."
            ' This label matches LangListEng(6) and is reached only when DefaultLang holds exactly
            ' that text.
            Case "French"
                LangStrings(1) = "WiFi SiStr est déjà actif sur cet ordinateur." & vbNewLine & vbNewLine & _
                "Cette instance va à présent se clôturer..."
                LangStrings(2) = "Merci d'utiliser WiFi SiStr..." & vbNewLine & vbNewLine & _
                                 "Si vous avez des questions, des commentaires, des erreurs à nous signaler..., n'hésitez pas à nous contacter." & vbNewLine & _
                                 "Tous les liens nécessaires sont présents dans le programme." & vbNewLine & vbNewLine & vbNewLine & _
                                 "Veuillez noter que ce message ainsi que le site http://www.vendor.example/ s'affichent automatiquement à la première exécution du programme uniquement." & vbNewLine & vbNewLine & _
                                 "Amitiés..."
                LangStrings(3) = "WiFi SiStr - Message d'accueil"
                LangStrings(4) = "Taille Affichage"
                LangStrings(5) = "Fréquence Act."
                LangStrings(6) = "Petite"
                LangStrings(7) = "Moyenne"
                LangStrings(8) = "Grande"
                LangStrings(9) = "Lente"
                LangStrings(10) = "Normale"
                LangStrings(11) = "Rapide"
                LangStrings(12) = "Afficher Valeur"
                LangStrings(13) = "Démarr. Système"
                LangStrings(14) = "Toujours Visible"
                LangStrings(15) = "Info-Bulles"
                LangStrings(16) = "Langue"
                LangStrings(17) = "Visitez vendor.example"
                LangStrings(18) = "Contact Courriel"
                LangStrings(19) = "Bords Magnétiques"
                LangStrings(20) = "Inactifs"
                LangStrings(21) = "Doux"
                LangStrings(22) = "Normaux"
                LangStrings(23) = "Forts"
                LangStrings(24) = "Vérifier Mises à Jour"
                LangStrings(25) = "Quitter WiFi SiStr"
                LangStrings(26) = "Fermer"
                LangStrings(27) = "WiFi SiStr n'arrive pas à se connecter au serveur." & vbNewLine & vbNewLine & _
                    "Vérifiez votre connexion Internet, vos réglages de sécurité ou réessayez plus tard..."
                LangStrings(28) = "Une nouvelle version de WiFi SiStr est disponible." & vbNewLine & _
                    "Vous pouvez la télécharger dès à présent sur notre site."
                LangStrings(29) = "Vous utilisez la dernière version de WiFi SiStr."
                LangStrings(30) = "Une version plus récente de WiFi SiStr est disponible." & vbNewLine & _
                    "Vous pouvez la télécharger dès à présent sur notre site."
                LangStrings(31) = "WiFi SiStr - Options"
                ' This branch splits entry 32 over two lines with vbNewLine, unlike the English
                ' text.
                LangStrings(32) = "Cliquez sur le bouton de droite" & vbNewLine & "pour les options et réglages..."
                LangStrings(33) = "Petite barre d'affichage..."
                LangStrings(34) = "Barre d'affichage moyenne..."
                LangStrings(35) = "Grande barre d'affichage..."
                LangStrings(36) = "Afficher la valeur de la puissance du signal..."
                LangStrings(37) = "Actualiser toutes les secondes..."
                LangStrings(38) = "Actualiser toutes les 500 ms..."
                LangStrings(39) = "Actualiser toutes les 100 ms..."
                LangStrings(40) = "Démarrer WiFi SiStr au démarrage de l'ordinateur..."
                LangStrings(41) = "WiFi SiStr toujours visible..."
                LangStrings(42) = "Afficher les info-bulles..."
                LangStrings(43) = "Ne pas utiliser les bords magnétiques...."
                LangStrings(44) = "Bords faiblement magnétiques..."
                LangStrings(45) = "Bords moyennement magnétiques..."
                LangStrings(46) = "Bords fortement magnétiques..."
                LangStrings(47) = "Sélecteur de langue"
                LangStrings(48) = "Vérifier si une mise à jour est disponible..."
                LangStrings(49) = "Quitter WiFi SiStr..."
                LangStrings(50) = "Fermer les options et réglages..."
                LangStrings(51) = "Visitez vendor.example..."
                LangStrings(52) = "Envoyez un courriel à vendor.example..."
                LangStrings(53) = "Français"
                LangStrings(54) = "J'accepte"
                LangStrings(55) = "Je refuse"
                LangStrings(56) = "Thème"
                LangStrings(57) = "Options"
                LangStrings(58) = "Style"
                LangStrings(59) = "Discontinu"
                LangStrings(60) = "Plein"
                LangStrings(61) = "Aide"
                LangStrings(62) = "Activer le contrôle du signal"
                LangStrings(63) = "Thèmes Utilisateur"
                LangStrings(64) = "A propos de..."
                LangStrings(65) = "Options"
                LangStrings(66) = "Veuillez patienter..."
                LangStrings(67) = "Opacité"
                LangStrings(68) = "Définir"
                LangStrings(69) = "Curseur"
                LangStrings(70) = "Utiliser une opacité définie..."
                LangStrings(71) = "Utiliser un curseur au lieu des boutons numériques..."
                LangStrings(72) = "Définir l'opacité..."
                LangStrings(73) = "Opacité automatique"
                LangStrings(74) = "Restaurer l'opacité en cas de mouvements de souris à proximité..."
                LangStrings(75) = "Définir la durée d'opacité (en sec.)..."
            ' This label matches LangListEng(4).
            Case "Dutch"
                LangStrings(1) = "WiFi SiStr is reeds aktief op deze komputer." & vbNewLine & vbNewLine & _
                "Dit programma gaat nu sluiten..."
                LangStrings(2) = "Dank U voor het gebruik van WiFi SiStr..." & vbNewLine & vbNewLine & _
                    "Bij vragen, kommentaar, aangeven van fouten..., aarzel niet om ons te kontakteren." & vbNewLine & _
                    "Al de nodige links zijn in deze toepassing inbegrepen." & vbNewLine & vbNewLine & vbNewLine & _
                    "Noteer dat dit bericht en http://www.vendor.example/ enkel automatisch verschijnt bij de eerste opening." & vbNewLine & vbNewLine & _
                    "Veel plezier..."
                LangStrings(3) = "WiFi SiStr – Introduktiebericht"
                LangStrings(4) = "Venstermaat"
                LangStrings(5) = "Hern. snelheid"
                LangStrings(6) = "Klein"
                LangStrings(7) = "Medium"
                LangStrings(8) = "Groot"
                LangStrings(9) = "Traag"
                LangStrings(10) = "Normaal"
                LangStrings(11) = "Snel"
                LangStrings(12) = "Waarde Tonen"
                LangStrings(13) = "Met Sys. Opstarten"
                LangStrings(14) = "Steeds Zichtbaar"
                LangStrings(15) = "Tips"
                LangStrings(16) = "Taal"
                LangStrings(17) = "vendor.example Bezoeken"
                LangStrings(18) = "E-mail Kontakt"
                LangStrings(19) = "Magneet-Sterkte"
                LangStrings(20) = "Uit"
                LangStrings(21) = "Zacht"
                LangStrings(22) = "Normaal"
                LangStrings(23) = "Sterk"
                LangStrings(24) = "Nazicht Updates"
                LangStrings(25) = "WiFi SiStr Verlaten"
                LangStrings(26) = "Sluiten"
                LangStrings(27) = "WiFi SiStr kon zich niet aansluiten aan de server." & vbNewLine & vbNewLine & _
                    "Kijk uw Internet-konnektie en uw veiligheidsparameters na of probeer later nog eens..."
                LangStrings(28) = "Er is een nieuwe versie van WiFi SiStr beschikbaar." & vbNewLine & _
                    "U kan die downloaden op de website."
                LangStrings(29) = "U gebruikt de laatste WiFi SiStr-versie."
                LangStrings(30) = "Een nieuwere versie van WiFi SiStr is beschikbaar." & vbNewLine & _
                    "U kan die downloaden op de website."
                LangStrings(31) = "WiFi SiStr - Opties"
                LangStrings(32) = "Rechts klikken voor opties..."
                LangStrings(33) = "Kleine aantoningsstrook..."
                LangStrings(34) = "Medium aantoningsstrook..."
                LangStrings(35) = "Grote aantoningsstrook..."
                LangStrings(36) = "Cijferwaarde aantonen..."
                LangStrings(37) = "Hernieuwen elke sekonde..."
                LangStrings(38) = "Hernieuwen elke 500 ms..."
                LangStrings(39) = "Hernieuwen elke 100 ms..."
                LangStrings(40) = "WiFi SiStr starten bij elke komputeropstarting ..."
                LangStrings(41) = "WiFi SiStr altijd zichtbaar..."
                LangStrings(42) = "Tips tonen..."
                LangStrings(43) = "Uitschakelen magnetische boorden..."
                LangStrings(44) = "Zacht magnetische boorden..."
                LangStrings(45) = "Normale magnetische boorden..."
                LangStrings(46) = "Sterke magnetische boorden..."
                LangStrings(47) = "Taalkeuze"
                LangStrings(48) = "Nazicht nieuwe online versies..."
                LangStrings(49) = "WiFi SiStr Verlaten..."
                LangStrings(50) = "Opties sluiten..."
                LangStrings(51) = "vendor.example bezoeken..."
                LangStrings(52) = "Stuur een e-mail naar vendor.example..."
                LangStrings(53) = "Nederlands"
                LangStrings(54) = "Akkoord"
                LangStrings(55) = "Niet Akkoord"
                LangStrings(56) = "Thema"
                LangStrings(57) = "Opties"
                LangStrings(58) = "Stijl"
                LangStrings(59) = "Onderbroken"
                LangStrings(60) = "Doorlopend"
                LangStrings(61) = "Hulp"
                LangStrings(62) = "Laat de Controle van het Signaal toe"
                LangStrings(63) = "De Thema's van de gebruiker"
                LangStrings(64) = "Wat betreft..."
                LangStrings(65) = "Opties"
                LangStrings(66) = "Even geduld..."
                LangStrings(67) = "Opaciteit"
                LangStrings(68) = "Bepaal"
                LangStrings(69) = "Schuif"
                LangStrings(70) = "Gebruik een bepaalde opaciteit..."
                LangStrings(71) = "Gebruik de schuif in plaats van rotatieknoppen..."
                LangStrings(72) = "Bepaal de opaciteit..."
                LangStrings(73) = "Automatische Opaciteit"
                LangStrings(74) = "Ondoorzichtbaarheid herstellen bij overglijden..."
                LangStrings(75) = "Bepaal de opaciteitsduur..."
            ' This label matches LangListEng(13).
            Case "Polish"
                LangStrings(1) = "WiFi SiStr jest już uruchomiony na tym komputerze." & vbNewLine & vbNewLine & _
                    "Ta instancja będzie zamknięta..."
                LangStrings(2) = "Dziękujemy za użycie WiFi SiStr..." & vbNewLine & vbNewLine & _
                    "Jeśli masz pytania, komentarze, chcesz zgłosić błąd..., nie zwlekaj i skontaktuj się z nami." & vbNewLine & _
                    "Wszystkie potrzebne odnośniki zostały zawarte w tym programie." & vbNewLine & vbNewLine & vbNewLine & _
                    "Ta informacja i http://www.vendor.example/ jest wyświetlana automatycznie tylko przy pierwszym uruchomieniu." & vbNewLine & vbNewLine & _
                    "Powodzenia..."
                LangStrings(3) = "WiFi SiStr - Witamy"
                LangStrings(4) = "Rozmiar"
                LangStrings(5) = "Odświeżanie"
                LangStrings(6) = "Mały"
                LangStrings(7) = "Średni"
                LangStrings(8) = "Duży"
                LangStrings(9) = "Wolne"
                LangStrings(10) = "Normalne"
                LangStrings(11) = "Szybkie"
                LangStrings(12) = "Pokaż wartość"
                LangStrings(13) = "Start z Systemem"
                LangStrings(14) = "Zasze widoczne"
                LangStrings(15) = "Podpowiedzi"
                LangStrings(16) = "Język"
                LangStrings(17) = "Odwiedź vendor.example"
                LangStrings(18) = "Kontakt e-mail"
                LangStrings(19) = "Siła przyciągania"
                LangStrings(20) = "Wył."
                LangStrings(21) = "Lekkie"
                LangStrings(22) = "Zwykłe"
                LangStrings(23) = "Silne"
                LangStrings(24) = "Sprawdź uaktualnienia"
                LangStrings(25) = "Zamknij WiFi SiStr"
                LangStrings(26) = "Zamknij ustawienia"
                LangStrings(27) = "WiFi SiStr nie może odnaleźć serwera." & vbNewLine & vbNewLine & _
                    "Sprawdź połączenie z Internetem, ustawienia zabezpieczeń i spróbuj ponownie..."
                LangStrings(28) = "Dostępna jest nowa wersja WiFi SiStr" & vbNewLine & _
                    "Możesz ją pobrać ze strony"
                LangStrings(29) = "Używasz najnowszej wersji WiFi SiStr."
                LangStrings(30) = "Dostępna jest nowa wersja WiFi SiStr" & vbNewLine & _
                    "Możesz ją pobrać ze strony"
                LangStrings(31) = "WiFi SiStr - Ustawienia"
                LangStrings(32) = "Wciśnij prawy klawisz dla ustawień..."
                LangStrings(33) = "Krótki pasek wskaźnika..."
                LangStrings(34) = "Średni pasek wskaźnika..."
                LangStrings(35) = "Długi pasek wskaźnika..."
                LangStrings(36) = "Pokazuj wartość na pasku wskaźnika..."
                LangStrings(37) = "Odświeżanie co jedną sekunde..."
                LangStrings(38) = "Odświeżanie co 500 ms..."
                LangStrings(39) = "Odświeżanie co 100 ms..."
                LangStrings(40) = "Uruchom WiFi SiStr przy starcie systemu..."
                LangStrings(41) = "WiFi SiStr zawsze widoczne..."
                LangStrings(42) = "Pokazuj podpowiedzi na pasku wskaźnika..."
                LangStrings(43) = "Wyłącz przyciąganie do ramek..."
                LangStrings(44) = "Słabe przyciąganie do ramek..."
                LangStrings(45) = "Średnie przyciąganie do ramek..."
                LangStrings(46) = "Silne przyciąganie do ramek..."
                LangStrings(47) = "Wybór języka..."
                LangStrings(48) = "Sprawdź dostępne uaktualnienia..."
                LangStrings(49) = "Zamknij WiFi SiStr..."
                LangStrings(50) = "Zamknij okno z ustawieniami..."
                LangStrings(51) = "Odwiedź stronę vendor.example..."
                LangStrings(52) = "Wyślij e-mail do vendor.example..."
                LangStrings(53) = "Polski"
                LangStrings(54) = "Zgadzam się"
                LangStrings(55) = "Nie zgadzam się"
                LangStrings(56) = "Temat"
                LangStrings(57) = "Opcje"
                LangStrings(58) = "Styl"
                LangStrings(59) = "Przerywany"
                LangStrings(60) = "Pełny"
                LangStrings(61) = "Pomoc"
                LangStrings(62) = "Włącz sprawdzanie sygnały"
                LangStrings(63) = "Tematy użytkownika "
                LangStrings(64) = "O programie…"
                LangStrings(65) = "Ustawienia"
                LangStrings(66) = "Proszę czekać..."
                LangStrings(67) = "Przeźroczystość"
                LangStrings(68) = "Określać"
                LangStrings(69) = "Suwak"
                LangStrings(70) = "Użyj zdefiniowanych ustawień przezroczystość..."
                LangStrings(71) = "Użyj suwaka zamiast przycisków..."
                LangStrings(72) = "Określ nieprzezroczystość..."
                LangStrings(73) = "Opaque on hover"
                LangStrings(74) = "Wyłącz nieprzezroczystość..."
                LangStrings(75) = "Określ opóźnienie przysłaniania (in sec.).."
            ' This label matches LangListEng(8).
            Case "Greek"
                LangStrings(1) = "Το Wifi SiStr ήδη τρέχει στον υπολογιστή σας" & vbNewLine & vbNewLine & _
                    "Η εφαρμογή θα κλείσει…"
                LangStrings(2) = "Ευχαριστώ που χρησιμοποιείτε το WiFi SiStr…" & vbNewLine & vbNewLine & _
                    "Εάν έχετε ερωτήσεις ,σχόλια ,αναφορά σφαλμάτων..,μην διστάσετε να επικοινωνήσετε μαζί μας." & vbNewLine & _
                    "Όλοι οι απαιτούμενοι συνδέσμοι βρίσκονται στην εφαρμογή." & vbNewLine & vbNewLine & vbNewLine & _
                    "Αυτό το μύνημα και το http://www.vendor.example/ τρέχουν αυτόματα μόνο την πρώτη φορά." & vbNewLine & vbNewLine & _
                    "Χαρείτε το..."
                LangStrings(3) = "WiFi SiStr - Μήνυμα Υποδοχής"
                LangStrings(4) = "Μέγεθος"
                LangStrings(5) = "Ανανέωση"
                LangStrings(6) = "Μικρό"
                LangStrings(7) = "Μεσαίο"
                LangStrings(8) = "Μεγάλο"
                LangStrings(9) = "Αργή"
                LangStrings(10) = "Κανονική"
                LangStrings(11) = "Γρήγορη"
                LangStrings(12) = "Ένδειξη Τιμής"
                LangStrings(13) = "Άμμεση Έναρξη"
                LangStrings(14) = "Πρώτο Πλάνο"
                LangStrings(15) = "Συμβουλές"
                LangStrings(16) = "Γλώσσα"
                LangStrings(17) = "vendor.example"
                LangStrings(18) = "Ε-mail Επαφές"
                LangStrings(19) = "Δύναμη Μαγνητών"
                LangStrings(20) = "Κλειστό"
                LangStrings(21) = "Απαλό"
                LangStrings(22) = "Μεσαίο"
                LangStrings(23) = "Δυνατό"
                LangStrings(24) = "Έλενχος Ενημερώσεων"
                LangStrings(25) = "Έξοδος WiFi SiStr"
                LangStrings(26) = "Κλείσιμο"
                LangStrings(27) = "Το WiFi SiStr δεν μπορεί να βρεί τον διακομιστή." & vbNewLine & vbNewLine & _
                    "Έλενξε την σύνδεση με το διαδίκτυο, τις συθμίσεις ασφαλείας ή δοκίμασε αργότερα."
                LangStrings(28) = "Αυτή είναι μια νέα έκδοση του WiFi SiStr." & vbNewLine & _
                    "Μπορείς να την κατεβάσεις από το website."
                LangStrings(29) = "Χρησιμοποιείς την τελευταία έκδοση του WiFi SiStr."
                LangStrings(30) = "Μια νέα έκδοση του WiFi SiStr είναι διαθέσιμη." & vbNewLine & _
                    "Μπορείς να την κατεβάσεις από το website."
                LangStrings(31) = "WiFi SiStr - Ρυθμίσεις"
                LangStrings(32) = "Δεξί κλικ για ρυθμίσεις…"
                LangStrings(33) = "Μικρή μπάρα προόδου…"
                LangStrings(34) = "Μεσαία μπάρα προόδου…"
                LangStrings(35) = "Μεγάλη μπάρα προόδου…"
                LangStrings(36) = "Ένδειξη τιμής σήματος στην οθόνη…"
                LangStrings(37) = "Ανανέωση κάθε δευτερόλεπτο…"
                LangStrings(38) = "Ανανέωση κάθε 500 ms…"
                LangStrings(39) = "Ανανέωση κάθε 100 ms…"
                LangStrings(40) = "Έκκίνηση του WiFi SiStr κατά την έναρξη του συστήματος…"
                LangStrings(41) = "Το WiFi SiStr πάντα ορατό…"
                LangStrings(42) = "Ένδειξή συμβουλών στον έλενχο…"
                LangStrings(43) = "Κλείσιμο μαγνήτη με όρια οθόνης…"
                LangStrings(44) = "Απαλός μαγνήτης με όρια οθόνης…"
                LangStrings(45) = "Μεσαίος μαγνήτης με όρια οθόνης…"
                LangStrings(46) = "Δυνατός μαγνήτης με όρια οθόνης…"
                LangStrings(47) = "Επιλογή Γλώσσας…"
                LangStrings(48) = "Έλεγχος ενημερώσεων από το διαδίκτυο…"
                LangStrings(49) = "Έξοδος WiFi SiStr…"
                LangStrings(50) = "Κλείσιμο παραθύρου ρυθμίσεων…"
                LangStrings(51) = "Πήγαινε στο vendor.example…"
                LangStrings(52) = "Στείλε στο TalriNo ένα e-mail..."
                LangStrings(53) = "Ελληνικά"
                LangStrings(54) = "Συμφωνώ"
                LangStrings(55) = "Δεν συμφωνώ"
                LangStrings(56) = "Θέμα"
                LangStrings(57) = "Επιλογές"
                LangStrings(58) = "Στύλ"
                LangStrings(59) = "Μπάρες"
                LangStrings(60) = "Συμπαγές"
                LangStrings(61) = "Βοήθεια"
                LangStrings(62) = "Επιτρέψτε τον έλεγχο σημάτων"
                LangStrings(63) = "Θέματα χρηστών"
                LangStrings(64) = "Περίπου..."
                LangStrings(65) = "Ρυθμίσεις"
                LangStrings(66) = "Παρακαλώ περιμένετε..."
                LangStrings(67) = "Αδιαφάνεια"
                LangStrings(68) = "Καθορίστε"
                LangStrings(69) = "δρομέας"
                LangStrings(70) = "Χρησιμοποιήστε μια καθορισμένη αδιαφάνεια..."
                LangStrings(71) = "Χρησιμοποιήστε έναν ολισθαίνοντα ρυθμιστή αντί των κουμπιών περιστροφής..."
                LangStrings(72) = "Καθορίστε την αδιαφάνεια..."
                LangStrings(73) = "Αυτόματη αδιαφάνεια"
                LangStrings(74) = "Θέστε εκτός λειτουργίας τη διαφάνεια αιωρείται επάνω..."
                LangStrings(75) = "Καθορίστε την καθυστέρηση αδιαφάνειας..."
            ' This label matches LangListEng(9).
            Case "Italian"
                LangStrings(1) = "WiFi SiStr è in esecuzione su questo computer." & vbNewLine & vbNewLine & _
                    "Questo programma sarà chiuso..."
                LangStrings(2) = "Grazie per l'uso di WiFi SiStr..." & vbNewLine & vbNewLine & _
                    "se hai da fare domande, commenti, comunicare errori…, non esitare a contattarci." & vbNewLine & _
                    "Tutti i links sono inclusi nell'applicazione." & vbNewLine & vbNewLine & vbNewLine & _
                    "Nota che questo messaggio e http://www.vendor.example/ sono lanciati solamente al primo avvio." & vbNewLine & vbNewLine & _
                    "buon divertimento..."
                LangStrings(3) = "WiFi SiStr - Messaggio di Benvenuto"
                LangStrings(4) = "Dimensione"
                LangStrings(5) = "Velocità Agg."
                LangStrings(6) = "Piccolo"
                LangStrings(7) = "Medio"
                LangStrings(8) = "Grande"
                LangStrings(9) = "Lento"
                LangStrings(10) = "Normale"
                LangStrings(11) = "Veloce"
                LangStrings(12) = "Ind. del Valore"
                LangStrings(13) = "Avvio con il Sistema"
                LangStrings(14) = "Sempre in primo piano"
                LangStrings(15) = "Mostra suggerimenti"
                LangStrings(16) = "Lingua"
                LangStrings(17) = "Visita vendor.example"
                LangStrings(18) = "Contatto E-mail"
                LangStrings(19) = "Forza del Magnete"
                LangStrings(20) = "Spento"
                LangStrings(21) = "Delicato"
                LangStrings(22) = "Regolare"
                LangStrings(23) = "Forte"
                LangStrings(24) = "Verifica Aggiornamenti"
                LangStrings(25) = "Uscita WiFi SiStr"
                LangStrings(26) = "Fine"
                LangStrings(27) = "WiFi SiStr non riesce a connettersi al server." & vbNewLine & vbNewLine & _
                    "Verifica la connessione Internet, i settaggi di sicurezza oppure prova piu tardi…"
                LangStrings(28) = "C'è una nuova versione di WiFi SiStr." & vbNewLine & _
                    "Puoi scaricarla dal sito Internet."
                LangStrings(29) = "Stai usando l'ultima versione di WiFi SiStr."
                LangStrings(30) = "E' disponibile una nuova versione." & vbNewLine & _
                    "Puoi scaricarla dal sito Internet."
                LangStrings(31) = "WiFi SiStr - Impostazioni"
                LangStrings(32) = "Click con il Destro per le Impostazioni…"
                LangStrings(33) = "Barra Progressiva Piccola…"
                LangStrings(34) = "Barra Progressiva Media…"
                LangStrings(35) = "Barra Progressiva Grande…"
                LangStrings(36) = "Visualizza il Valore del Segnale…"
                LangStrings(37) = "Aggiornamenti ogni secondo…"
                LangStrings(38) = "Aggiornamenti ogni 500 ms…"
                LangStrings(39) = "Aggiornamenti ogni 100 ms…"
                LangStrings(40) = "Avvia WiFi SiStr all'avviamento del Sistema…"
                LangStrings(41) = "WiFi SiStr sempre visibile..."
                LangStrings(42) = "Visualizza Suggerimenti sui Controlli..."
                LangStrings(43) = "Spegni i Bordi Magnetici dello Schermo…"
                LangStrings(44) = "Bordi Magnetici dello Schermo Tenui…"
                LangStrings(45) = "Bordi Magnetici dello Schermo Normali…"
                LangStrings(46) = "Bordi Magnetici dello Schermo Forti…"
                LangStrings(47) = "Selezione Lingua"
                LangStrings(48) = "Verifica Aggiornamenti Online…"
                LangStrings(49) = "Uscita WiFi SiStr..."
                LangStrings(50) = "Chiude la finestra delle impostazioni…"
                LangStrings(51) = "Visita vendor.example..."
                LangStrings(52) = "Manda a TalriNo una e-mail..."
                LangStrings(53) = "Italiano"
                LangStrings(54) = "sono d'accordo"
                LangStrings(55) = "non sono d'accordo"
                LangStrings(56) = "Tema"
                LangStrings(57) = "Opzioni"
                LangStrings(58) = "Stile"
                LangStrings(59) = "Spezzettato"
                LangStrings(60) = "Pieno"
                LangStrings(61) = "Aiuto"
                LangStrings(62) = "Permettere il controllo del segnale"
                LangStrings(63) = "Temi dell'utente"
                LangStrings(64) = "Circa..."
                LangStrings(65) = "Impostazioni"
                LangStrings(66) = "Prego attesa…"
                LangStrings(67) = "Opacità"
                LangStrings(68) = "Definire"
                LangStrings(69) = "Cursore"
                LangStrings(70) = "Usare un'opacità definita…"
                LangStrings(71) = "Utilizzare un cursore invece dei bottoni digitali..."
                LangStrings(72) = "Definire l'opacità…"
                LangStrings(73) = "Opacità automatica"
                LangStrings(74) = "Attivare l'opacità sui movimenti..."
                LangStrings(75) = "Definire la durata di opacità..."
            ' This label matches LangListEng(16).
            Case "Spanish"
                LangStrings(1) = "WiFi SiStr está funcionando ya en esta computadora." & vbNewLine & vbNewLine & _
                    "Este programa ahora se cerrará…"
                LangStrings(2) = "Gracias por usar WiFi SiStr..." & vbNewLine & vbNewLine & _
                                 "Si usted tiene preguntas, los comentarios, errores divulgan..., no vacile entrarnos en contacto con." & vbNewLine & _
                                 "Todo el URL necesario se incluye en el software." & vbNewLine & vbNewLine & vbNewLine & _
                                 "Observe que este mensaje y http://www.vendor.example/ están lanzados automáticamente en el primer funcionamiento solamente."
                LangStrings(3) = "WiFi SiStr - Mensaje Agradable"
                LangStrings(4) = "Tamaño"
                LangStrings(5) = "Vel. de refresco"
                LangStrings(6) = "Pequeño"
                LangStrings(7) = "Mediano"
                LangStrings(8) = "Grande"
                LangStrings(9) = "Baja"
                LangStrings(10) = "Normal"
                LangStrings(11) = "Alta"
                LangStrings(12) = "Exhiba el valor"
                LangStrings(13) = "Iniciar con Windows"
                LangStrings(14) = "Siempre primer plano"
                LangStrings(15) = "Mostrar sugerencias"
                LangStrings(16) = "Idioma"
                LangStrings(17) = "Visita vendor.example"
                LangStrings(18) = "Contacto"
                LangStrings(19) = "Intensidad imán"
                LangStrings(20) = "Apagado"
                LangStrings(21) = "Suave"
                LangStrings(22) = "Normal"
                LangStrings(23) = "Fuerte"
                LangStrings(24) = "Comprobar actualizaciones"
                LangStrings(25) = "Salir de WiFi SiStr"
                LangStrings(26) = "Cerrar"
                LangStrings(27) = "WiFi SiStr no podía alcanzar el servidor." & vbNewLine & vbNewLine & _
                    "Compruebe su conexión del Internet, sus ajustes de la seguridad o intente otra vez más adelante..."
                LangStrings(28) = "Hay una nueva versión de WiFi SiStr." & vbNewLine & _
                    "Usted puede descargarlo en el Web site."
                LangStrings(29) = "Usted está utilizando la versión más última de WiFi SiStr."
                LangStrings(30) = "Una más nueva versión de WiFi SiStr está disponible." & vbNewLine & _
                    "Usted puede descargarlo en el Web site."
                LangStrings(31) = "WiFi SiStr - Parámetros"
                LangStrings(32) = "Tecleo derecho para los ajustes..."
                LangStrings(33) = "Exhibición Pequeña..."
                LangStrings(34) = "Exhibición Media..."
                LangStrings(35) = "Exhibición Grande..."
                LangStrings(36) = "Exhiba el valor de la señal..."
                LangStrings(37) = "Restaura cada los segundos..."
                LangStrings(38) = "Restaura cada 500 milisegundos..."
                LangStrings(39) = "Restaura cada 100 milisegundos..."
                LangStrings(40) = "Comience WiFi SiStr en el comienzo de la computadora..."
                LangStrings(41) = "WiFi SiStr siempre visible..."
                LangStrings(42) = "Mostrar sugerencias..."
                LangStrings(43) = "Dé vuelta Apagado A los Imanes..."
                LangStrings(44) = "Imanes Suaves..."
                LangStrings(45) = "Imanes Regulares..."
                LangStrings(46) = "Imanes Fuertes..."
                LangStrings(47) = "Selector De la Lengua"
                LangStrings(48) = "Compruebe para saber si hay actualizaciones en línea..."
                LangStrings(49) = "Salga De WiFi SiStr..."
                LangStrings(50) = "Cierre las opciones..."
                LangStrings(51) = "Visita vendor.example..."
                LangStrings(52) = "Envíe un E-mail a vendor.example..."
                LangStrings(53) = "Español"
                LangStrings(54) = "Convengo"
                LangStrings(55) = "No convengo"
                LangStrings(56) = "Tema"
                LangStrings(57) = "Opciones"
                LangStrings(58) = "Estilo"
                LangStrings(59) = "A Trazos"
                LangStrings(60) = "Sólido"
                LangStrings(61) = "Ayuda"
                LangStrings(62) = "Permitir el cheque de la señal"
                LangStrings(63) = "Temas del usuario"
                LangStrings(64) = "Sobre..."
                LangStrings(65) = "Parámetros"
                LangStrings(66) = "Por favor espera…"
                LangStrings(67) = "Opacidad"
                LangStrings(68) = "Definir"
                LangStrings(69) = "Resbalador"
                LangStrings(70) = "Utilizar una opacidad definida…"
                LangStrings(71) = "Utilizar un resbalador en vez de vuelta abotona…"
                LangStrings(72) = "Definir la opacidad…"
                LangStrings(73) = "Opacidad automática "
                LangStrings(74) = "Inhabilitar la transparencia en movimientos..."
                LangStrings(75) = "Definir la duración de la opacidad..."
            ' This label matches LangListEng(10).
            Case "Japanese"
                LangStrings(1) = "WiFi SiStr はこのコンピュータで既に起動中です" & vbNewLine & vbNewLine & _
                    "このウィンドウは閉じます"
                LangStrings(2) = "WiFi SiStr を使用いただきありがとうございます" & vbNewLine & vbNewLine & _
                    "質問やコメント、バグの報告があれば遠慮なく私たちに行ってください" & vbNewLine & _
                    "必要なライブラリリンクは全てこのアプリケーション内に含んでいます" & vbNewLine & vbNewLine & vbNewLine & _
                    "最初の起動時のみ、このメッセージウィンドウが開き、http://www.vendor.example/ リンクがブラウザで開かれます" & vbNewLine & vbNewLine & _
                    "では楽しく使用してください"
                LangStrings(3) = "WiFi SiStr – ようこそ"
                LangStrings(4) = "表示サイズ"
                LangStrings(5) = "計測の更新速度"
                LangStrings(6) = "小さい"
                LangStrings(7) = "普通"
                LangStrings(8) = "大きい"
                LangStrings(9) = "ゆっくり"
                LangStrings(10) = "通常"
                LangStrings(11) = "速い"
                LangStrings(12) = "計測値を表示"
                LangStrings(13) = "システム開始時に起動"
                LangStrings(14) = "常に前面に表示"
                LangStrings(15) = "Tipsを表示する"
                LangStrings(16) = "言語"
                LangStrings(17) = "vendor.exampleのWebサイトへ"
                LangStrings(18) = "メール送信"
                LangStrings(19) = "画面端への吸着"
                LangStrings(20) = "行わない"
                LangStrings(21) = "弱め"
                LangStrings(22) = "普通"
                LangStrings(23) = "強め"
                LangStrings(24) = "更新をチェック"
                LangStrings(25) = "WiFi SiStrを終了する"
                LangStrings(26) = "閉じる"
                LangStrings(27) = "WiFi SiStr はサーバーに接続できませんでした。" & vbNewLine & vbNewLine & _
                    "コンピュータのインターネット設定、セキュリティ設定に問題がないか確認するか、もう少し後で再度試みてください"
                LangStrings(28) = "WiFi SiStr の新バージョンがあります。" & vbNewLine & _
                    "ウェブサイトよりダウンロードできます。"
                LangStrings(29) = "WiFi SiStr のバージョンは現在最新です。"
                LangStrings(30) = "WiFi SiStr の新バージョンが利用可能です。" & vbNewLine & _
                    "ウェブサイトよりダウンロードできます。"
                LangStrings(31) = "WiFi SiStr - 設定"
                LangStrings(32) = "右クリックで設定画面を表示"
                LangStrings(33) = "小さいサイズのバー"
                LangStrings(34) = "普通の大きさのバー"
                LangStrings(35) = "大きいサイズのバー"
                LangStrings(36) = "バーの横に計測値を表示"
                LangStrings(37) = "1秒ごとに更新"
                LangStrings(38) = "500ミリ秒ごとに更新"
                LangStrings(39) = "100ミリ秒ごとに更新"
                LangStrings(40) = "システム開始時にWiFi SiStrも起動"
                LangStrings(41) = "WiFi SiStrが常に見えるようにする"
                LangStrings(42) = "Tipsを項目上に表示"
                LangStrings(43) = "画面端への吸着を行わない"
                LangStrings(44) = "画面端への吸着を弱めにする"
                LangStrings(45) = "画面端への吸着を普通にする"
                LangStrings(46) = "画面端への吸着を強めにする"
                LangStrings(47) = "言語選択"
                LangStrings(48) = "オンラインで今更新をチェック"
                LangStrings(49) = "WiFi SiStrを終了する"
                LangStrings(50) = "この設定画面を閉じる"
                LangStrings(51) = "vendor.exampleのWebサイトへ"
                LangStrings(52) = "vendor.exampleへメールを送信"
                LangStrings(53) = "日本語"
                LangStrings(54) = "同意する"
                LangStrings(55) = "同意しない"
                LangStrings(56) = "テーマ"
                LangStrings(57) = "オプション"
                LangStrings(58) = "グラフ"
                LangStrings(59) = "点線の帯状"
                LangStrings(60) = "連続した帯状"
                LangStrings(61) = "ヘルプ"
                LangStrings(62) = "計測を行う"
                LangStrings(63) = "ユーザー定義テーマ"
                LangStrings(64) = "このソフトウェアについて"
                LangStrings(65) = "設定"
                LangStrings(66) = "お待ちください‥"
                LangStrings(67) = "ウィンドウ透過度"
                LangStrings(68) = "設定する"
                LangStrings(69) = "スライダ使用"
                LangStrings(70) = "ここで設定した透過度を適用する"
                LangStrings(71) = "透過度の設定にスライダバーを使う"
                LangStrings(72) = "メインウィンドウの透過度を設定する"
                LangStrings(73) = "マウスオーバーで不透過に"
                LangStrings(74) = "マウスカーソルを重ねたとき透過効果を消す"
                LangStrings(75) = "不透過を続ける時間（秒）"
            ' This branch holds simplified characters. The next branch, "Chinese - Taiwan",
            ' carries the same messages in traditional characters.
            Case "Chinese"

                ' This branch is chosen by the name at LangListEng(1). Like the other Chinese
                ' branch, it writes each multi-line message with vbNewLine in the same places as
                ' the English text.
                LangStrings(1) = "WiFi SiStr 已经运行在这台计算机" & vbNewLine & vbNewLine & "这软件现在将关闭"
                LangStrings(2) = "谢谢至于使用WiFi SiStr" & vbNewLine & vbNewLine & _
                                "如果您有问题, 评论或错误报告不犹豫与我们联系" & vbNewLine & _
                                "所有必然联系包括在应用" & vbNewLine & vbNewLine & vbNewLine & _
                                "注意这消息和http://www.vendor.example/ 自动地被发射在头次运行唯一" & vbNewLine & vbNewLine & _
                                "享受WiFi SiStr 用途"
                LangStrings(3) = "WiFi SiStr - 欢迎"
                LangStrings(4) = "大小"
                LangStrings(5) = "速度刷新"
                LangStrings(6) = "小"
                LangStrings(7) = "正常"
                LangStrings(8) = "大"
                LangStrings(9) = "慢"
                LangStrings(10) = "正常"
                LangStrings(11) = "快速"
                LangStrings(12) = "显示价值"
                LangStrings(13) = "自动开始"
                LangStrings(14) = "总可看见"
                LangStrings(15) = "显示信息"
                LangStrings(16) = "语言"
                LangStrings(17) = "参观vendor.example"
                LangStrings(18) = "联络用信件"
                LangStrings(19) = "磁铁"
                LangStrings(20) = "关闭"
                LangStrings(21) = "软"
                LangStrings(22) = "规则"
                LangStrings(23) = "强"
                LangStrings(24) = "检查更新"
                LangStrings(25) = "WiFi SiStr 出口"
                LangStrings(26) = "这个窗口关闭"
                LangStrings(27) = "WiFi SiStr 不能到达服务机" & vbNewLine & vbNewLine & "检查您的互联网连接, 您的安全设置或以后再尝试"
                LangStrings(28) = "有WiFi SiStr 的一个新版本" & vbNewLine & "您能下载它在互联网网站"
                LangStrings(29) = "您使用WiFi SiStr 的最新的版本"
                LangStrings(30) = "WiFi SiStr 的一个较新版本是可利用的" & vbNewLine & "您能下载它在互联网网站"
                LangStrings(31) = "WiFi SiStr - 选择"
                LangStrings(32) = "按钮右键为选择"
                LangStrings(33) = "小大小"
                LangStrings(34) = "中等大小"
                LangStrings(35) = "大大小"
                LangStrings(36) = "显示信号价值"
                LangStrings(37) = "更新□秒钟"
                LangStrings(38) = "更新□500 毫秒"
                LangStrings(39) = "更新□100 毫秒"
                LangStrings(40) = "WiFi SiStr 发射当计算机起动"
                LangStrings(41) = "WiFi SiStr 总可看见"
                LangStrings(42) = "显示按钮和选择的信息"
                LangStrings(43) = "使磁铁失去能力"
                LangStrings(44) = "微弱的磁铁"
                LangStrings(45) = "正常磁铁"
                LangStrings(46) = "强的磁铁"
                LangStrings(47) = "语言选择器"
                LangStrings(48) = "检查更新在互联网"
                LangStrings(49) = "WiFi SiStr 出口"
                LangStrings(50) = "关上选择窗口"
                LangStrings(51) = "vendor.example 参观在互联网"
                LangStrings(52) = "送电子邮件到Dnsoft"
                LangStrings(53) = "汉语"
                LangStrings(54) = "我接受"
                LangStrings(55) = "我不接受"
                LangStrings(56) = "题材"
                LangStrings(57) = "选择"
                LangStrings(58) = "样式"
                LangStrings(59) = "不连续"
                LangStrings(60) = "填装"
                LangStrings(61) = "帮助"
                LangStrings(62) = "恢复操作信号检查"
                LangStrings(63) = "用户题材"
                LangStrings(64) = "关于..."
                LangStrings(65) = "选择"
                LangStrings(66) = "请等待..."
                LangStrings(67) = "不透明"
                LangStrings(68) = "定义"
                LangStrings(69) = "滑子"
                LangStrings(70) = "使用被定义的不透明..."
                LangStrings(71) = "使用一个滑子代替旋转按钮"
                LangStrings(72) = "定义不透明"
                LangStrings(73) = "不透明在翱翔"
                LangStrings(74) = "功能失效透明度在翱翔"
                LangStrings(75) = "定义不透明延迟"
            ' This label matches LangListEng(2) exactly, including the spaces around the hyphen.
            Case "Chinese - Taiwan"
                ' Entry 53 here keeps the spaced hyphen, the same as the native name at
                ' LangList(2).
                LangStrings(1) = "WiFi SiStr 已經運行在這臺電腦" & vbNewLine & vbNewLine & "這軟體現在將關閉"
                LangStrings(2) = "謝謝至於使用WiFi SiStr" & vbNewLine & vbNewLine & _
                            "如果您有問題, 評論或錯誤報告不猶豫與我們聯繫" & vbNewLine & _
                            "所有必然聯繫包括在應用" & vbNewLine & vbNewLine & vbNewLine & _
                            "注意這消息和http://www.vendor.example/ 自動地被發射在頭次運行唯一" & vbNewLine & vbNewLine & _
                            "享受WiFi SiStr 用途"
                LangStrings(3) = "WiFi SiStr - 歡迎"
                LangStrings(4) = "大小"
                LangStrings(5) = "速度刷新"
                LangStrings(6) = "小"
                LangStrings(7) = "正常"
                LangStrings(8) = "大"
                LangStrings(9) = "慢"
                LangStrings(10) = "正常"
                LangStrings(11) = "快速"
                LangStrings(12) = "顯示價值"
                LangStrings(13) = "自動開始"
                LangStrings(14) = "總可看見"
                LangStrings(15) = "顯示資訊"
                LangStrings(16) = "語言"
                LangStrings(17) = "參觀vendor.example"
                LangStrings(18) = "聯絡用信件"
                LangStrings(19) = "磁鐵"
                LangStrings(20) = "關閉"
                LangStrings(21) = "軟"
                LangStrings(22) = "規則"
                LangStrings(23) = "強"
                LangStrings(24) = "檢查更新"
                LangStrings(25) = "WiFi SiStr 出口"
                LangStrings(26) = "這個窗口關閉"
                LangStrings(27) = "WiFi SiStr 不能到達服務機" & vbNewLine & vbNewLine & "檢查您的網際網路連接, 您的安全設置或以後再嘗試"
                LangStrings(28) = "有WiFi SiStr 的一個新版本" & vbNewLine & "您能下載它在網際網路網站"
                LangStrings(29) = "您使用WiFi SiStr 的最新的版本"
                LangStrings(30) = "WiFi SiStr 的一個較新版本是可利用的" & vbNewLine & "您能下載它在網際網路網站"
                LangStrings(31) = "WiFi SiStr - 選擇"
                LangStrings(32) = "按鈕右鍵為選擇"
                LangStrings(33) = "小大小"
                LangStrings(34) = "中等大小"
                LangStrings(35) = "大大小"
                LangStrings(36) = "顯示信號價值"
                LangStrings(37) = "更新□秒鐘"
                LangStrings(38) = "更新□500 毫秒"
                LangStrings(39) = "更新□100 毫秒"
                LangStrings(40) = "WiFi SiStr 發射當電腦起動"
                LangStrings(41) = "WiFi SiStr 總可看見"
                LangStrings(42) = "顯示按鈕和選擇的資訊"
                LangStrings(43) = "使磁鐵失去能力"
                LangStrings(44) = "微弱的磁鐵"
                LangStrings(45) = "正常磁鐵"
                LangStrings(46) = "強的磁鐵"
                LangStrings(47) = "語言選擇器"
                LangStrings(48) = "檢查更新在網際網路"
                LangStrings(49) = "WiFi SiStr 出口"
                LangStrings(50) = "關上選擇窗口"
                LangStrings(51) = "vendor.example 參觀在網際網路"
                LangStrings(52) = "送電子郵件到Dnsoft"
                LangStrings(53) = "漢語 - 臺灣"
                LangStrings(54) = "我接受"
                LangStrings(55) = "我不接受"
                LangStrings(56) = "題材"
                LangStrings(57) = "選擇"
                LangStrings(58) = "樣式"
                LangStrings(59) = "不連續"
                LangStrings(60) = "填裝"
                LangStrings(61) = "幫助"
                LangStrings(62) = "恢復操作信號檢查"
                LangStrings(63) = "用戶題材"
                LangStrings(64) = "關於..."
                LangStrings(65) = "選擇"
                LangStrings(66) = "請等待..."
                LangStrings(67) = "不透明"
                LangStrings(68) = "定義"
                LangStrings(69) = "滑子"
                LangStrings(70) = "使用被定義的不透明..."
                LangStrings(71) = "使用一個滑子代替旋轉按鈕"
                LangStrings(72) = "定義不透明"
                LangStrings(73) = "不透明在翱翔"
                LangStrings(74) = "功能失效透明度在翱翔"
                LangStrings(75) = "定義不透明延遲"
            ' This label matches LangListEng(11).
            Case "Korean"
                LangStrings(1) = "WiFiSiStr은 이 컴퓨터에 이미 달리고 있다" & vbNewLine & vbNewLine & "이 소프트웨어는 지금 닫을 것이다"
                LangStrings(2) = "WiFiSiStr을 사용하기를 위해 너를 감사하십시요" & vbNewLine & vbNewLine & _
                                "너는 질문이 있으면, 코멘트 또는 과실 보고는 우리들을 연락한것을 망설이지 않는다" & vbNewLine & _
                                "모든 필요한 연결은 신청안에 포함된다" & vbNewLine & vbNewLine & vbNewLine & _
                                "이 메시지 단의 및http://www.vendor.example/이 개봉에 자동으로 발사되는 것을 주의하십시요" & vbNewLine & vbNewLine & _
                                "WiFiSiStr사용을 즐기십시요"
                LangStrings(3) = "WiFi SiStr - 환영"
                LangStrings(4) = "크기"
                LangStrings(5) = "속도"
                LangStrings(6) = "작은"
                LangStrings(7) = "정상"
                LangStrings(8) = "큰"
                LangStrings(9) = "느린"
                LangStrings(10) = "정상"
                LangStrings(11) = "빠른"
                LangStrings(12) = "가치"
                LangStrings(13) = "자동 시작"
                LangStrings(14) = "항상 보이는"
                LangStrings(15) = "정보를 보이십시요"
                LangStrings(16) = "언어"
                LangStrings(17) = "방문vendor.example"
                LangStrings(18) = "접촉 우편으로"
                LangStrings(19) = "자석"
                LangStrings(20) = "끄는"
                LangStrings(21) = "연약한"
                LangStrings(22) = "일정한"
                LangStrings(23) = "강한"
                LangStrings(24) = "체크 갱신"
                LangStrings(25) = "WiFiSiStr의 출구"
                LangStrings(26) = "이 창의 마감"
                LangStrings(27) = "WiFiSiStr은 서버 컴퓨터를 도달할 수 없었다" & vbNewLine & vbNewLine & "너의 인터넷 연결, 너의 안전 조정을 검사하나 다시 늦게 해보십시요"
                LangStrings(28) = "WiFiSiStr의 새로운 자료 있는다" & vbNewLine & "너는 인터넷 사이트에 그것을 데이터를 전송할 수 있는다"
                LangStrings(29) = "너는WiFiSiStr의 최신 버전을 사용하고 있다"
                LangStrings(30) = "WiFiSiStr의 좀더 최근 버전은 유효하다" & vbNewLine & "너는 인터넷 사이트에 그것을 데이터를 전송할 수 있는다"
                LangStrings(31) = "WiFi SiStr - 선택권"
                LangStrings(32) = "선택권을 위해 오른쪽 단추"
                LangStrings(33) = "작은 크기"
                LangStrings(34) = "중간 크기"
                LangStrings(35) = "큰 크기"
                LangStrings(36) = "신호 가치를 보이십시요"
                LangStrings(37) = "각 초를 새롭게 하십시요"
                LangStrings(38) = "각500밀리세컨드를 새롭게 하십시요"
                LangStrings(39) = "각100밀리세컨드를 새롭게 하십시요"
                LangStrings(40) = "컴퓨터가 시작할 경우의WiFiSiStr의 발사"
                LangStrings(41) = "보이는WiFiSiStr항상"
                LangStrings(42) = "단추 및 선택권의 정보를 보이십시요"
                LangStrings(43) = "자석을 무능하게 하십시요"
                LangStrings(44) = "약한 자석"
                LangStrings(45) = "정상적인 자석"
                LangStrings(46) = "강한 자석"
                LangStrings(47) = "언어 선별기"
                LangStrings(48) = "인터넷에 갱신을 위해 체크"
                LangStrings(49) = "WiFiSiStr의 출구"
                LangStrings(50) = "선택권 창을 닫으십시요"
                LangStrings(51) = "인터넷에vendor.example의 방문"
                LangStrings(52) = "DNsoft에게 전자 우편을 보내십시요"
                LangStrings(53) = "한국어"
                LangStrings(54) = "나는 받아들인다"
                LangStrings(55) = "나는 받아들이지 않는다"
                LangStrings(56) = "주제"
                LangStrings(57) = "선택권"
                LangStrings(58) = "작풍"
                LangStrings(59) = "불연속"
                LangStrings(60) = "채우는"
                LangStrings(61) = "도움"
                LangStrings(62) = "신호 체크를 가능하게 하십시요"
                LangStrings(63) = "사용자 주제"
                LangStrings(64) = "에 관하여..."
                LangStrings(65) = "선택권"
                LangStrings(66) = "기대..."
                LangStrings(67) = "불투명"
                LangStrings(68) = "정의하십시요"
                LangStrings(69) = "슬라이더"
                LangStrings(70) = "정의한 불투명을 사용하십시요"
                LangStrings(71) = "회전급강하 단추의 대신에 슬라이더를 사용하십시요"
                LangStrings(72) = "불투명을 정의하십시요"
                LangStrings(73) = "망설임에 불투명한"
                LangStrings(74) = "망설임에 무능 투명도"
                LangStrings(75) = "불투명 지연을 정의하십시요"
            ' This label matches LangListEng(14).
            Case "Portuguese"
                LangStrings(1) = "WiFi SiStr está funcionando já neste computador." & vbNewLine & vbNewLine & _
                    "Este software fechar-se-á agora"
                LangStrings(2) = "Obrigado usando WiFi SiStr..." & vbNewLine & vbNewLine & _
                                "Se você tiver perguntas, os comentários ou os relatórios dos erros não hesitate contatar-nos." & vbNewLine & _
                                "Todo o URL necessário é incluído na aplicação." & vbNewLine & vbNewLine & vbNewLine & _
                                "Anote que estes mensagem e http://www.vendor.example /.are se lançaram automaticamente no primeiro funcionamento somente." & vbNewLine & vbNewLine & _
                                "Aprecíe o uso de WiFi SiStr..."
                LangStrings(3) = "WiFi SiStr - Boa vinda"
                LangStrings(4) = "Tamanho"
                LangStrings(5) = "Vel. Refresca"
                LangStrings(6) = "Pequeno"
                LangStrings(7) = "Normal"
                LangStrings(8) = "Grande"
                LangStrings(9) = "Lento"
                LangStrings(10) = "Normal"
                LangStrings(11) = "Rápido"
                LangStrings(12) = "Indique o valor"
                LangStrings(13) = "Começo Automático"
                LangStrings(14) = "Sempre Visível"
                LangStrings(15) = "Indique a informação"
                LangStrings(16) = "Língua"
                LangStrings(17) = "Visitem vendor.example"
                LangStrings(18) = "Contato E-mail"
                LangStrings(19) = "Ímãs"
                LangStrings(20) = "Desligado"
                LangStrings(21) = "Macio"
                LangStrings(22) = "Regular"
                LangStrings(23) = "Forte"
                LangStrings(24) = "Verifique Updates"
                LangStrings(25) = "Saída de WiFi SiStr"
                LangStrings(26) = "Fechamento desta janela"
                LangStrings(27) = "WiFi SiStr não podia alcançar o computador de usuário." & vbNewLine & vbNewLine & _
                    "Verifique sua conexão do Internet, seus ajustes da segurança ou tente-a outra vez mais tarde..."
                LangStrings(28) = "Há uma versão nova de WiFi SiStr." & vbNewLine & _
                    "Você pode download o no local de Internet."
                LangStrings(29) = "Você está usando a versão a mais atrasada de WiFi SiStr."
                LangStrings(30) = "Uma versão mais recente de WiFi SiStr está disponível." & vbNewLine & _
                    "Você pode download o no local de Internet."
                LangStrings(31) = "WiFi SiStr - Opções"
                LangStrings(32) = "Tecla direita para opções..."
                LangStrings(33) = "Tamanho pequeno..."
                LangStrings(34) = "Tamanho médio..."
                LangStrings(35) = "Tamanho grande..."
                LangStrings(36) = "Indique o valor do sinal..."
                LangStrings(37) = "Atualize cada segundo..."
                LangStrings(38) = "Atualize cada 500 milissegundos..."
                LangStrings(39) = "Atualize cada 100 milissegundos..."
                LangStrings(40) = "Lançamento de WiFi SiStr quando o computador começar..."
                LangStrings(41) = "WiFi SiStr sempre visível..."
                LangStrings(42) = "Indique as informações das teclas e das opções..."
                LangStrings(43) = "Incapacite os ímãs..."
                LangStrings(44) = "Ímãs fracos..."
                LangStrings(45) = "Ímãs normais..."
                LangStrings(46) = "Ímãs fortes..."
                LangStrings(47) = "Seletor Da Língua"
                LangStrings(48) = "Verifique para ver se há updates no Internet..."
                LangStrings(49) = "Saída de WiFi SiStr..."
                LangStrings(50) = "Feche a janela das opções..."
                LangStrings(51) = "Visita de vendor.example no Internet..."
                LangStrings(52) = "Emita um E-mail a vendor.example..."
                LangStrings(53) = "Português"
                LangStrings(54) = "Eu aceito"
                LangStrings(55) = "Eu não aceito"
                LangStrings(56) = "Tema"
                LangStrings(57) = "Opções"
                LangStrings(58) = "Estilo"
                LangStrings(59) = "Chocado"
                LangStrings(60) = "Enchido"
                LangStrings(61) = "Ajuda"
                LangStrings(62) = "Permitir a verificação do sinal"
                LangStrings(63) = "Temas do usuário"
                LangStrings(64) = "Sobre..."
                LangStrings(65) = "Opções"
                LangStrings(66) = "Por favor espera…"
                LangStrings(67) = "Opacidade"
                LangStrings(68) = "Definir"
                LangStrings(69) = "Slider"
                LangStrings(70) = "Usar uma opacidade definida…"
                LangStrings(71) = "Usar um slider em vez das teclas da rotação..."
                LangStrings(72) = "Definir a opacidade…"
                LangStrings(73) = "Opacidade automática"
                LangStrings(74) = "Incapacitar a transparência em movimentos..."
                LangStrings(75) = "Definir a opacidade atrasa..."
            ' The spelling matches LangListEng(12) and any stored DefaultLang. Changing it here
            ' alone means that language no longer loads. Changing it in both places sends users
            ' who already stored it back to English.
            Case "Norvegian"
                LangStrings(1) = "WiFi SiStr allerede kjører på denne datamaskin." & vbNewLine & vbNewLine & _
                    "Denne programvare nå stenger"
                LangStrings(2) = "Takker De for å bruke WiFi SiStr..." & vbNewLine & vbNewLine & _
                    "Om De har spørsmål, kommentarer eller feilrapporter ikke nøler sette seg i forbindelse med oss." & vbNewLine & _
                    "All nødvendig ledd inkluderer i anvendelsen." & vbNewLine & vbNewLine & vbNewLine & _
                    "Bemerker at denne budskap og http://www.vendor.example/ automatisk sjøsetter på prøvekjøring bare." & vbNewLine & vbNewLine & _
                    "Nyter WiFi SiStr bruk..."
                LangStrings(3) = "WiFi SiStr - Mottakelse"
                LangStrings(4) = "Størrelse"
                LangStrings(5) = "Fart av Forfrisker"
                LangStrings(6) = "Liten"
                LangStrings(7) = "Normal"
                LangStrings(8) = "Stor"
                LangStrings(9) = "Langsom"
                LangStrings(10) = "Normal"
                LangStrings(11) = "Fort"
                LangStrings(12) = "Viser Verdien"
                LangStrings(13) = "Automatisk Start"
                LangStrings(14) = "Alltid Synlig"
                LangStrings(15) = "Viser Informasjonen"
                LangStrings(16) = "Språk"
                LangStrings(17) = "Visitt vendor.example"
                LangStrings(18) = "E-mail"
                LangStrings(19) = "Magneter"
                LangStrings(20) = "Skrudd av"
                LangStrings(21) = "Myk"
                LangStrings(22) = "Regulær"
                LangStrings(23) = "Sterk"
                LangStrings(24) = "Kontroll Oppdaterer"
                LangStrings(25) = "Utgang av WiFi SiStr"
                LangStrings(26) = "Lukking av denne vindu"
                LangStrings(27) = "WiFi SiStr ikke når tjenerdatamaskinen." & vbNewLine & vbNewLine & _
                    "Sjekker Deres Internet forbindelse, Deres sikkerhetsinnstillinger eller prøver igjen senere..."
                LangStrings(28) = "Det er en ny versjon av WiFi SiStr." & vbNewLine & _
                    "De kan download det på Internet sted."
                LangStrings(29) = "De bruker den sen versjon av WiFi SiStr"
                LangStrings(30) = "En mere nylig versjon av WiFi SiStr er tilgjengelig." & vbNewLine & _
                    "De kan download det på Internet sted."
                LangStrings(31) = "WiFi SiStr - Alternativer"
                LangStrings(32) = "Riktig knapp for alternativer..."
                LangStrings(33) = "Liten størrelse..."
                LangStrings(34) = "Middels størrelse..."
                LangStrings(35) = "Stor…"
                LangStrings(36) = "Viser signalVerdien..."
                LangStrings(37) = "Oppdaterer hver andre..."
                LangStrings(38) = "Oppdaterer hver 500 millisekund..."
                LangStrings(39) = "Oppdaterer hver 100 millisekund..."
                LangStrings(40) = "Motorbåt av WiFi SiStr når datamaskinen starter..."
                LangStrings(41) = "WiFi SiStr alltid synlig..."
                LangStrings(42) = "Viser informasjonene av knappene og alternativer..."
                LangStrings(43) = "Udyktiggjør magnetene..."
                LangStrings(44) = "Svak magneter..."
                LangStrings(45) = "Normal magneter..."
                LangStrings(46) = "Sterk magneter..."
                LangStrings(47) = "SpråkVelger"
                LangStrings(48) = "Kontrollerer for Oppdateringer på Internet..."
                LangStrings(49) = "Utgang av WiFi SiStr..."
                LangStrings(50) = "Stenger alternativvinduet..."
                LangStrings(51) = "Visitt av vendor.example på Internet..."
                LangStrings(52) = "Sender en e-post til vendor.example..."
                LangStrings(53) = "Norsk"
                LangStrings(54) = "Jeg aksepterer"
                LangStrings(55) = "Jeg ikke aksepterer"
                LangStrings(56) = "Tema"
                LangStrings(57) = "Alternativer"
                LangStrings(58) = "Stil"
                LangStrings(59) = "Utklekket"
                LangStrings(60) = "Fylt"
                LangStrings(61) = "Hjelp"
                LangStrings(62) = "Muliggjører signalKontroll"
                LangStrings(63) = "BrukerTemaer"
                LangStrings(64) = "Omtrent..."
                LangStrings(65) = "Alternativer"
                LangStrings(66) = "Behager ventetid..."
                LangStrings(67) = "Opacity"
                LangStrings(68) = "Definerer"
                LangStrings(69) = "Løper"
                LangStrings(70) = "Bruker en definert opacity..."
                LangStrings(71) = "Bruker en løper i stedet for skruknapper..."
                LangStrings(72) = "Definerer opacity..."
                LangStrings(73) = "Automatisk Opacity"
                LangStrings(74) = "Udyktiggjør gjennomsiktighet på trekk..."
                LangStrings(75) = "Definerer opacity utsettelse..."
            ' This label matches LangListEng(15).
            Case "Russian"
                LangStrings(1) = "WiFi SiStr уже бежит на этом компьютере" & vbNewLine & vbNewLine & _
                    "Это средство программирования теперь закроет"
                LangStrings(2) = "Вы для использования WiFi SiStr" & vbNewLine & vbNewLine & _
                    "Если вы имеете вопросы, то комментарии или отчеты о ошибок не смущаются связаться мы" & vbNewLine & _
                    "Все обязательно соединения включены в применение" & vbNewLine & vbNewLine & vbNewLine & _
                    "Заметьте что эти сообщение и http://www.vendor.example/ автоматически запущены на первый прогон только" & vbNewLine & vbNewLine & _
                    "Насладитесь пользой WiFi SiStr"
                LangStrings(3) = "WiFi SiStr - Добро пожаловать"
                LangStrings(4) = "Размер"
                LangStrings(5) = "Скорость"
                LangStrings(6) = "Мало"
                LangStrings(7) = "нормально"
                LangStrings(8) = "Больш"
                LangStrings(9) = "Медленно"
                LangStrings(10) = "Нормально"
                LangStrings(11) = "Быстро"
                LangStrings(12) = "Значение"
                LangStrings(13) = "Автоматический Старт"
                LangStrings(14) = "Всегда Видимо"
                LangStrings(15) = "Покажите информацию"
                LangStrings(16) = "Язык"
                LangStrings(17) = "Посетите vendor.example"
                LangStrings(18) = "И-мэйло контакта"
                LangStrings(19) = "Магниты"
                LangStrings(20) = "Повернуто"
                LangStrings(21) = "Мягко"
                LangStrings(22) = "Регулярно"
                LangStrings(23) = "Сильно"
                LangStrings(24) = "Проверите Уточнения"
                LangStrings(25) = "Выход WiFi SiStr"
                LangStrings(26) = "Закрытие этого окна"
                LangStrings(27) = "WiFi SiStr не было в состоянии достигнуть компьютер-сервер" & vbNewLine & vbNewLine & _
                    "Проверите ваше соединение интернета, ваши установки обеспеченностью или попытайтесь снова более поздно"
                LangStrings(28) = "Будет новый вариант WiFi SiStr" & vbNewLine & _
                    "Вы можете download они на месте интернета"
                LangStrings(29) = "Вы используете самый последний вариант WiFi SiStr"
                LangStrings(30) = "Более недавний вариант WiFi SiStr имеющийся" & vbNewLine & _
                    "Вы можете download они на месте интернета"
                LangStrings(31) = "WiFi SiStr - Варианты"
                LangStrings(32) = "Правая кнопка для вариантов"
                LangStrings(33) = "Малый размер"
                LangStrings(34) = "Средний размер"
                LangStrings(35) = "Большой размер"
                LangStrings(36) = "Покажите значение сигнала"
                LangStrings(37) = "Уточните каждую секунду"
                LangStrings(38) = "Уточните каждую 500 миллисекунд"
                LangStrings(39) = "Уточните каждую 100 миллисекунд"
                LangStrings(40) = "Старт WiFi SiStr когда компьютер начнет"
                LangStrings(41) = "WiFi SiStr всегда видимое"
                LangStrings(42) = "Покажите информации кнопок и вариантов"
                LangStrings(43) = "Выведите магниты из строя"
                LangStrings(44) = "Слабые магниты"
                LangStrings(45) = "Нормальные магниты"
                LangStrings(46) = "Сильные магниты"
                LangStrings(47) = "Селектор Языка"
                LangStrings(48) = "Проверите для уточнений на интернете"
                LangStrings(49) = "Выход WiFi SiStr"
                LangStrings(50) = "Закройте окно вариантов"
                LangStrings(51) = "Посещение vendor.example на интернете"
                LangStrings(52) = "Пошлите и-мэйло к vendor.example"
                LangStrings(53) = "Русско"
                LangStrings(54) = "Я принимаю"
                LangStrings(55) = "Я не принимаю"
                LangStrings(56) = "Тема"
                LangStrings(57) = "Варианты"
                LangStrings(58) = "Тип"
                LangStrings(59) = "Дисконтинюу"
                LangStrings(60) = "Заполнено"
                LangStrings(61) = "Помощь"
                LangStrings(62) = "Проверка Разрешающего сигнала"
                LangStrings(63) = "Темы Потребителя"
                LangStrings(64) = "имеет повод..."
                LangStrings(65) = "Варианты"
                LangStrings(66) = "Пожалуйста ожидание..."
                LangStrings(67) = "Транспарант"
                LangStrings(68) = "Определите"
                LangStrings(69) = "Слайдер"
                LangStrings(70) = "Используйте определенную светонепроницаемость..."
                LangStrings(71) = "Используйте слайдер вместо закрутки застегивает..."
                LangStrings(72) = "Определите светонепроницаемость..."
                LangStrings(73) = "Опаково на hover"
                LangStrings(74) = "Выведите транспарант из строя на hover..."
                LangStrings(75) = "Определите светонепроницаемость задерживает"
            ' This label matches LangListEng(3).
            Case "Danish"
                LangStrings(1) = "WiFi SiStr kører allerede på denne computer." & vbNewLine & vbNewLine & _
                    "Denne udgave lukkes..."
                LangStrings(2) = "Tak fordi du bruger WiFi SiStr..." & vbNewLine & vbNewLine & _
                    "Hvis du har spørgsmål, kommentarer eller fejlrettelser..., så kontakt os endelig" & vbNewLine & _
                    "Alle de nødvendige links er inkluderet i programmet." & vbNewLine & vbNewLine & vbNewLine & _
                    "Bemærk venligst at denne besked og http://www.vendor.example/ kun vises første gang du kører programmet." & vbNewLine & vbNewLine & _
                    "God fornøjelse..."
                LangStrings(3) = "WiFi SiStr - Velkomstbesked"
                LangStrings(4) = "Størrelse"
                LangStrings(5) = "Opd.hastighed"
                LangStrings(6) = "Lille"
                LangStrings(7) = "Normal"
                LangStrings(8) = "Stor"
                LangStrings(9) = "Langsom"
                LangStrings(10) = "Normal"
                LangStrings(11) = "Hurtig"
                LangStrings(12) = "Vis som talværdi"
                LangStrings(13) = "Start Automatisk"
                LangStrings(14) = "Altid Øverst"
                LangStrings(15) = "Vis Forklaringer"
                LangStrings(16) = "Sprog"
                LangStrings(17) = "Besøg vendor.example"
                LangStrings(18) = "E-mail"
                LangStrings(19) = "Magnetstyrke"
                LangStrings(20) = "Slået Fra"
                LangStrings(21) = "Svag"
                LangStrings(22) = "Normal"
                LangStrings(23) = "Stærk"
                LangStrings(24) = "Søg Efter Nyere Version"
                LangStrings(25) = "Luk WiFi SiStr"
                LangStrings(26) = "Luk"
                LangStrings(27) = "WiFi SiStr kunne ikke få forbindelse til serveren." & vbNewLine & vbNewLine & _
                    "Tjek din internetforbindelse og sikkerhedsindstillinger, eller forsøg igen senere..."
                LangStrings(28) = "Der er en ny udgave af WiFi SiStr." & vbNewLine & _
                    "Du kan hente den fra hjemmesiden."
                LangStrings(29) = "Du benytter den nyeste udgave af WiFi SiStr."
                LangStrings(30) = "Der findes en nyere udgave af WiFi SiStr." & vbNewLine & _
                    "Du kan hente den fra hjemmesiden."
                LangStrings(31) = "WiFi SiStr - Indstillinger"
                LangStrings(32) = "Højreklik for indstillinger..."
                LangStrings(33) = "Lille Signalstyrkebjælke..."
                LangStrings(34) = "Normal Signalstyrkebjælke..."
                LangStrings(35) = "Stor Signalstyrkebjælke..."
                LangStrings(36) = "Vis signalet som talværdi ud for signalstyrkebjælken..."
                LangStrings(37) = "Opdaterer hvert sekund..."
                LangStrings(38) = "Opdaterer hver 500 ms..."
                LangStrings(39) = "Opdaterer hver 100 ms..."
                LangStrings(40) = "Start WiFi SiStr når computeren starter..."
                LangStrings(41) = "Gør WiFi SiStr synlig hele tiden..."
                LangStrings(42) = "Vis forklaring ved indstillingerne..."
                LangStrings(43) = "Slå magnetfunktion fra ..."
                LangStrings(44) = "Gør vinduet svagt magnetisk..."
                LangStrings(45) = "Gør vinduet normalt magnetisk ..."
                LangStrings(46) = "Gør vinduet stærkt magnetisk ..."
                LangStrings(47) = "Sprogvælger"
                LangStrings(48) = "Søg efter en nyere version online..."
                LangStrings(49) = "Luk WiFi SiStr..."
                LangStrings(50) = "Luk menuen Indstillinger.."
                LangStrings(51) = "Besøg vendor.example..."
                LangStrings(52) = "Send en e-mail til vendor.example..."
                LangStrings(53) = "Dansk"
                LangStrings(54) = "Enig"
                LangStrings(55) = "Uenig"
                LangStrings(56) = "Tema"
                LangStrings(57) = "Muligheder"
                LangStrings(58) = "Stil"
                LangStrings(59) = "Punktopdelt"
                LangStrings(60) = "Massiv"
                LangStrings(61) = "Hjælp"
                LangStrings(62) = "Anvend Signaltjek"
                LangStrings(63) = "Brugertemaer"
                LangStrings(64) = "Om..."
                LangStrings(65) = "Indstillinger"
                LangStrings(66) = "Vent venligst..."
                LangStrings(67) = "Gennemsigtig"
                LangStrings(68) = "Definér"
                LangStrings(69) = "Skydeknap"
                LangStrings(70) = "Indstil graden af gennemsigtighed..."
                LangStrings(71) = "Brug skydeknap i stedet for rulleknap ..."
                LangStrings(72) = "Definér  gennemsigtighed..."
                LangStrings(73) = "Uig. v. museberøring"
                LangStrings(74) = "Slå gennemsigtighed fra v. museberøring ..."
                LangStrings(75) = "Antal sekunders uigennemsigtighed.. "
            ' This label matches LangListEng(17), the last name in the list.
            Case "Swedish"
                LangStrings(1) = "WiFi SiStr körs redan på den här datorn." & vbNewLine & vbNewLine & _
                    "Detta fönster stängs nu..."
                LangStrings(2) = "Tack för att du använder WiFi SiStr." & vbNewLine & vbNewLine & _
                    "Om du har frågor, synpunkter, hittat fel så tveka inte att kontakta oss." & vbNewLine & _
                    "Alla nödvändiga länkar finns i programmet." & vbNewLine & vbNewLine & vbNewLine & _
                    "Obs att detta meddelande och http://www.vendor.example/ öppnas automatiskt första gången programmet körs." & vbNewLine & vbNewLine & _
                    "Mycket nöje!"
                LangStrings(3) = "WiFi SiStr - Välkomstmeddelande"
                LangStrings(4) = "Visningsstorlek"
                LangStrings(5) = "Uppdatering"
                LangStrings(6) = "Liten"
                LangStrings(7) = "Medium"
                LangStrings(8) = "Stor"
                LangStrings(9) = "Långsam"
                LangStrings(10) = "Normal"
                LangStrings(11) = "Snabb"
                LangStrings(12) = "Visa värde"
                LangStrings(13) = "Starta vid systemstart"
                LangStrings(14) = "Alltid överst"
                LangStrings(15) = "Visa tips"
                LangStrings(16) = "Språk"
                LangStrings(17) = "Besök vendor.example"
                LangStrings(18) = "Kontakta oss"
                LangStrings(19) = "Dockningsstyrka"
                LangStrings(20) = "Av"
                LangStrings(21) = "Mjuk"
                LangStrings(22) = "Normal"
                LangStrings(23) = "Stark"
                LangStrings(24) = "Sök uppdateringar"
                LangStrings(25) = "Avsluta WiFi SiStr"
                LangStrings(26) = "Stäng"
                LangStrings(27) = "WiFi SiStr kunde inte ansluta till servern." & vbNewLine & vbNewLine & _
                    "Kontrollera din Internetanslutning, dina säkerhetsinställningar eller försök igen senare..."
                LangStrings(28) = "Det finns en ny version av WiFi SiStr." & vbNewLine & _
                    "Du kan ladda ner den från webbsidan."
                LangStrings(29) = "Du använder den senaste versionen av WiFi SiStr."
                LangStrings(30) = "En ny version av WiFi SiStr finns tillgänglig." & vbNewLine & _
                    " Du kan ladda ner den från webbsidan."
                LangStrings(31) = "WiFi SiStr - Inställningar"
                LangStrings(32) = "Högerklicka för inställningar..."
                LangStrings(33) = "Liten panel..."
                LangStrings(34) = "Mellanstor panel..."
                LangStrings(35) = "Stor panel..."
                LangStrings(36) = "Visa signalstyrka i panelen..."
                LangStrings(37) = "Uppdaterar varje sekund..."
                LangStrings(38) = "Uppdaterar var 500 ms..."
                LangStrings(39) = "Uppdaterar var 100 ms..."
                LangStrings(40) = "Starta WiFi SiStr vid systemstart..."
                LangStrings(41) = "WiFi SiStr alltid synlig..."
                LangStrings(42) = "Visa tips för kontrollerna..."
                LangStrings(43) = "Stänger av skärmdockning..."
                LangStrings(44) = "Mjuk skärmdockning..."
                LangStrings(45) = "Normal skärmdockning..."
                LangStrings(46) = "Stark skärmdockning..."
                LangStrings(47) = "Språkväljare"
                LangStrings(48) = "Sök uppdateringar online..."
                LangStrings(49) = "Avsluta WiFi SiStr..."
                LangStrings(50) = "Stäng inställningar..."
                LangStrings(51) = "Besök vendor.example..."
                LangStrings(52) = "Skicka e-post till vendor.example..."
                LangStrings(53) = "Svenska"
                LangStrings(54) = "Jag accepterar"
                LangStrings(55) = "Jag accepterar ej"
                LangStrings(56) = "Tema"
                LangStrings(57) = "Val"
                LangStrings(58) = "Stil"
                LangStrings(59) = "Delad"
                LangStrings(60) = "Solid"
                LangStrings(61) = "Hjälp"
                LangStrings(62) = "Visa signalstyrka"
                LangStrings(63) = "Användarteman"
                LangStrings(64) = "Om..."
                LangStrings(65) = "Inställningar…"
                LangStrings(66) = "Vänta..."
                LangStrings(67) = "Opacitet"
                LangStrings(68) = "Aktivera"
                LangStrings(69) = "Slider"
                LangStrings(70) = "Aktivera opacitet..."
                LangStrings(71) = "Använd slider i stället för rullist..."
                LangStrings(72) = "Styrka opacitet..."
                LangStrings(73) = "Återgå vid hovring"
                LangStrings(74) = "Inaktivera opacitet vid hovring..."
                ' This is the last assignment before End Select. LangStrings has 75 as its upper
                ' bound, so writing an entry 76 in any branch would throw IndexOutOfRangeException
                ' unless the array grows first.
                LangStrings(75) = "Tidsfördröjning opacitet (i sek)..."
        End Select

    End Function

    ''' <summary>
    ''' The function never assigns its result, so any call that returns yields False. The outcome of
    ''' the check is kept in DNAlreadyRun.
    ''' </summary>
    Public Function PrevInstance() As Boolean

        ' GetProcessesByName returns a new array, empty when nothing matches. Here it always holds
        ' at least the current process.
        Dim procs() As Process
        ' GetProcessesByName matches the executable name without its extension, and the list it
        ' returns includes this process itself. A copy started from a renamed file is not counted,
        ' while any other process that has the same name is.
        procs = Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName)
        ' UBound is one less than the number of matches. It is 0 when only this process is found.
        ' Two running copies give an array of two and UBound 1, and that triggers the exit.
        If UBound(procs) > 0 Then
            ' From here the flag is set, the message is shown and End stops the whole process. End
            ' does not return to the caller, and form closing events do not run.
            DNAlreadyRun = True
            ' The text is LangStrings(1), so SelLanguage must have run before this check or the
            ' box shows an empty message. ServiceNotification lets the box appear on the active
            ' desktop without an owner window, and none is passed here.
            MessageBox.Show(LangStrings(1), "WiFi SiStr - v" & Application.ProductVersion, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
            End
        Else
            ' Reached when only this process has the name. The flag is set to False explicitly
            ' instead of being left at its previous value.
            DNAlreadyRun = False
        End If

    End Function

    ''' <summary>
    ''' This applies the same count rule as PrevInstance, but the second copy ends without any
    ''' message. So this version does not depend on LangStrings being filled.
    ''' </summary>
    Public Function PrevInstanceSimple() As Boolean

        ' This is the same lookup as in PrevInstance: a new array of every process that shares
        ' this name, the current one included.
        Dim procs() As Process
        procs = Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName)
        ' Two or more processes with this name make this copy end at once through End.
        If UBound(procs) > 0 Then
            DNAlreadyRun = True
            End
        Else
            ' A lone copy always leaves here with the flag False.
            DNAlreadyRun = False
        End If

    End Function

    ''' <summary>
    ''' A Function with no As clause returns Object. Nothing is assigned here, so every call returns
    ''' Nothing. SelLanguage, OuvrirHomepage, OuvrirSite and ExtractVersion have the same form.
    ''' </summary>
    Public Function EnvoiMail()
        ' mailto opens the default mail program. There is no handler here, so a missing mail
        ' association throws to the caller.
        Call Process.Start("mailto:support@vendor.example")
    End Function

    ''' <summary>
    ''' Like EnvoiMail, this returns Nothing to every caller.
    ''' </summary>
    Public Function OuvrirHomepage()
        ' The URL opens in the default browser. There is no handler here, so a failure to start it
        ' reaches the caller.
        Call Process.Start("http://www.vendor.example/")
    End Function

    ''' <summary>
    ''' Unlike OuvrirHomepage, the target comes from the caller, so this opens any text the shell
    ''' accepts.
    ''' </summary>
    Public Function OuvrirSite(ByVal sit As String)
        ' Process.Start rejects an empty file name with an exception, so empty input returns here.
        ' Nothing also returns, because Nothing = "" is True for VB strings.
        If sit = "" Then Exit Function
        ' The text goes to the shell as given, so a URL opens in the browser and a file path opens
        ' with its associated program. Errors reach the caller.
        Call Process.Start(sit)
    End Function

    ''' <summary>
    ''' Builds ChVersion from Application.ProductVersion. A version text with no dot leaves total at
    ''' 0, the loop below does not run, and ChVersion becomes "".
    ''' </summary>
    Public Function ExtractVersion()
        ' marker holds the 1-based position of each dot, at indices 1 upward. Slot 0 is created by
        ' the first ReDim but never used.
        Dim marker() As Single
        Dim key As String = "."
        ' start is 1-based, as InStr and Mid expect in Visual Basic.
        Dim start As Integer = 1
        ' In VB.NET this declares both total and i as Integer.
        Dim total, i As Integer
        Dim verStr As String = ""
        ' ProductVersion comes from the assembly's version attributes, so the result changes only
        ' when those change.
        Dim tmp As String = Application.ProductVersion
        total = 0
        Do
            ' InStr returns the position of the next dot at or after start. It returns 0 when none
            ' is left, which ends the loop.
            i = InStr(start, tmp, key, CompareMethod.Text)
            If i = 0 Then Exit Do
            total += 1
            ' Preserve keeps the positions already found while the array grows by one slot per
            ' dot.
            ReDim Preserve marker(total)
            marker(total) = i
            ' The search resumes just after the dot it found, so the same dot is not counted
            ' twice.
            start = i + 1
        Loop While i <> 0
        If start > 0 Then
            ' Each pass appends one part. The first pass writes everything before the first dot,
            ' and every pass then adds the character just after its own dot.
            For i = 1 To total
                If i = 1 Then verStr = Mid(tmp, 1, marker(i) - 1) & "."
                ' Each dot before the last adds its following character and a dot. Pass 1 adds
                ' "2." and pass 2 adds "3.", giving "1.2.3.".
                If i > 0 And i < total Then verStr = verStr & Mid(tmp, marker(i) + 1, 1) & "."
                If i > 0 And i = total Then verStr = verStr & Mid(tmp, marker(i) + 1, 1)
            Next
        End If
        ' The result is stored in ChVersion rather than returned.
        ChVersion = verStr
    End Function

    ''' <summary>
    ''' Records the answer in UserAcceptEula and returns it unchanged.
    ''' </summary>
    Public Function EulaAgree(ByVal Choice As Boolean) As Boolean
        ' The field is set before any registry write, so it holds the answer even if SaveSetting
        ' throws.
        UserAcceptEula = Choice
        ' Only acceptance is written to the registry. A False answer changes only the in-memory
        ' flag, so any earlier acceptance stays stored.
        If Choice Then
            ' SaveSetting stores the Boolean as the text "True", which GetSetting reads back as
            ' text.
            SaveSetting("WiFiSiStr", "Options", "UserAcceptEula", Choice)
            ' The running ProductVersion is saved together with the acceptance.
            SaveSetting("WiFiSiStr", "Options", "OldVersion", Application.ProductVersion)
            ' NewVersion is saved as the text "False" on every acceptance.
            SaveSetting("WiFiSiStr", "Options", "NewVersion", False)
        End If
        ' Returning the field gives back Choice, since nothing between the two lines changes it.
        Return UserAcceptEula
    End Function

    Public Sub ViewHistory()
        'Lance le navigateur a la page VersionHistory
        ' A failure to open the page is ignored and the sub returns without any message, unlike
        ' StartHelpFile.
        On Error Resume Next
        ' With Resume Next, a failed Start moves on to the next statement. That statement is End
        ' Sub, so the call simply returns.
        Call Process.Start("http://www.vendor.example/detailinfo/wifisistr.txt")
    End Sub

End Module
