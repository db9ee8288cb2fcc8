''' <summary>
''' Holds two public web address constants that any code in the program can read without qualifying
''' the module.
''' </summary>
Module SMConst

    Public Const WEBSITE As String = "http://games.example/slider_maze/"
    Public Const WEBSITE_PRO As String = "http://games.example/slider_maze/pro"

End Module
