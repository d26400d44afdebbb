''' <summary>
''' Each public field becomes an XML element by name; renaming one leaves it at its default when
''' an older file loads.
''' </summary>
Public Class UserSetting
    Public VersionInfo As Integer
    Public BGMVolume As Integer
    Public SEVolume As Integer
    Public VoiceVolume As Integer
    Public ScreenMode As Short
    Public MsgSpeed As Integer


    'ローマ転換 文字数変換オプション
    Public RomanOpt_Si As Short '1…し→Shi  2…し→Si
    Public RomanOpt_Zi As Short '1…じ→Zhi  2…じ→Ji
    Public RomanOpt_Ti As Short '1…ち→Chi  2…ち→Ti
    Public RomanOpt_Tu As Short '1…つ→Tsu  2…つ→Tu
    Public RomanOpt_Hu As Short '1…ふ→Fu   2…ふ→Hu
    Public RomanOpt_N As Short  '1…ん→N    2…ん→nn
    Public RomanOpt_Sya As Short
    Public RomanOpt_Zya As Short
    Public RomanOpt_Tya As Short
    Public RomanOpt_Lx As Short

End Class
