''' <summary>
''' Holds the state shared across forms and modules: folder paths derived from the startup folder,
''' the current user file, text size, focus index, auto flags, colour pairs and speech settings.
''' </summary>
Module publicDim

    Public apppath As String = Application.StartupPath
    Public dirData As String = IO.Path.Combine(apppath, "data")
    Public dirUser As String = IO.Path.Combine(apppath, "user")

    Public pathSoftalk As String = IO.Path.Combine(apppath, "softalk", "SofTalk.exe")
    Public userIni As String
    Public textSize As Integer
    Public lastText As String


    Public Const NumButton As Integer = 20
    ''' <summary>
    ''' Array bounds are inclusive, so this is a 21 by 21 array.
    ''' </summary>
    Public btnText(NumButton, NumButton) As String

    Public numMainmenu As Integer = 0

    Public tempText As String
    Public nowFocusBtn As Integer
    Public autoMemo As Boolean
    Public autoDel As Boolean
    Public autoReload As Boolean

    Public stFore As Integer
    Public stBack As Integer
    Public ndFore As Integer
    Public ndBack As Integer

    Public volume As Integer 'sofTalk音量
    Public speed As Integer 'sofTalk速度
    Public voice As Integer ' sofTalk声質
End Module
