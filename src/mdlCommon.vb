''' <summary>
''' Shared constants for the whole program: short record tags, default file names, the text
''' encoding, the window title and the dialog filter.
''' </summary>
Module mdlCommon
    Public Const MOJI_WIDTH_NAME As String = "hcw"
    Public Const MOJI_HEIGHT_NAME As String = "hch"
    Public Const MOJI_SPACE_NAME As String = "hcd"
    Public Const MOJI_COLOR_NAME As String = "hcc"
    Public Const LAYER_GROUP_HEAD As String = "lg"
    Public Const LAYER_HEAD As String = "ly"
    Public Const COLOR_HEAD As String = "lc"
    Public Const MOJI_HEAD As String = "cn"
    Public Const MOJI_NINNI_HEAD As String = "cn0"
    Public Const MOJI_KIJUN_HEAD As String = "cc"
    ''' <summary>
    ''' Unlike the other heads, TEXT_HEAD and SHUKU_HEAD end in a space, so any match on them also
    ''' needs that trailing space.
    ''' </summary>
    Public Const TEXT_HEAD As String = "ch "
    Public Const SHUKU_HEAD As String = "hs "

    Public Const VERSION2 As String = "Ver 2.0"

    Public Const SETTING_SEPARATE As Char = ","c

    Public Const DEFAULT_JWC_FILE As String = "jwc_temp.txt"
    Public Const DEFAULT_TEMP_FILE As String = "temp.txt"
    Public Const DEFAULT_SETTING_FILE As String = "LLGS.set"
    ''' <summary>
    ''' This is the code page name in the form that Encoding.GetEncoding accepts.
    ''' </summary>
    Public Const DEFAULT_ENCODE As String = "Shift-JIS"
    Public Const FORM_TITLE As String = "属性変更ツール2"

    ''' <summary>
    ''' The pipe-separated pairs give a label and then a pattern, which yields two choices: set
    ''' files and all files.
    ''' </summary>
    Public Const FILE_FILTER As String = "setファイル(*.set)|*.set|すべてのファイル|*.*"

End Module
