' Defines shared constants: one two-character subject code with Japanese and English names, plus
' six single-letter codes, each paired with a Japanese name through the trailing digit 1 to 6.
Option Explicit On

''' <summary>
''' As a Public Module, these constants can be used anywhere in the project without the module name.
''' </summary>
Public Module mdlSubject

#Region "科目に関する定数"
    ''' <summary>
    ''' Unlike the numbered codes below, which are one letter each, this code has two characters.
    ''' </summary>
    Public Const pb_csSubjectCode As String = "Z2"
    ''' <summary>
    ''' Same text as pb_csSubjectNameJP3, while the codes differ ("Z2" versus "G"), so a lookup by
    ''' Japanese name cannot tell the two apart.
    ''' </summary>
    Public Const pb_csSubjectNameJP As String = "地理"
    Public Const pb_csSubjectNameEN As String = "Society2"

    '科目番号は1.日本史 2.世界史 3.地理 4.現代社会 5.政治経済 6.倫理
    ''' <summary>科目番号は1.日本史</summary>
    Public Const pb_csSubjectCode1 As String = "H"
    ''' <summary>科目名(日本語)</summary>
    Public Const pb_csSubjectNameJP1 As String = "日本史"

    ''' <summary>科目番号は2.世界史</summary>
    Public Const pb_csSubjectCode2 As String = "W"
    ''' <summary>科目名(日本語)</summary>
    Public Const pb_csSubjectNameJP2 As String = "世界史"

    ''' <summary>科目番号は3.地理</summary>
    Public Const pb_csSubjectCode3 As String = "G"
    ''' <summary>科目名(日本語)</summary>
    Public Const pb_csSubjectNameJP3 As String = "地理"

    ''' <summary>科目番号は4.現代社会</summary>
    Public Const pb_csSubjectCode4 As String = "S"
    ''' <summary>科目名(日本語)</summary>
    Public Const pb_csSubjectNameJP4 As String = "現代社会"

    ''' <summary>科目番号は5.政治経済</summary>
    Public Const pb_csSubjectCode5 As String = "K"
    ''' <summary>科目名(日本語)</summary>
    Public Const pb_csSubjectNameJP5 As String = "政治経済"

    ''' <summary>科目番号は6.倫理</summary>
    Public Const pb_csSubjectCode6 As String = "L"
    ''' <summary>科目名(日本語)</summary>
    Public Const pb_csSubjectNameJP6 As String = "倫理"
#End Region

End Module
