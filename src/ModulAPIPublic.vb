''' <summary>
''' Members are shared program-wide, one copy each. Until assigned, strings are Nothing, numbers are
''' zero and flags are False.
''' </summary>
Module ModulAPIPublic
    'Объявление общих переменных API.
    Public Version As String
    'константы
    Public PI As Double
    Public PolnVer As Boolean 'Полная версия
    Public ZapuskProgrammi As Boolean
    Public LangPrograma As String 'Язык программы
    Public NamePrograma As String
    Public SaitPrograma As String
    Public EmailPrograma As String
    Public NomerVersionPrograma As String
    Public VersionPrograma As String
    Public PutFileVersionSite As String
    Public ExitProgram As Boolean 'для выхода
    Public Prervat As Boolean 'Проверка при запуске компаса
    Public GetStart As Integer 'Читаем конфигурацию (номер функции)
    Public SetStart As Integer 'Записываем конфигурацию 
End Module
