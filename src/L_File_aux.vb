''' <summary>
''' Small helpers for the paths and extensions read from the settings.
''' </summary>
Public Module L_File_aux

    ''' <summary>
    ''' Drops one trailing path bar (\ or /): "C:\Prog\" gives "C:\Prog".
    ''' </summary>
    Public Function clear_ending_bar(ByVal szPath As String) As String
        If szPath.EndsWith("\") OrElse szPath.EndsWith("/") Then Return szPath.Substring(0, szPath.Length - 1)
        Return szPath
    End Function

    ''' <summary>
    ''' Drops the leading point of an extension: ".nc" gives "nc".
    ''' </summary>
    Public Function clear_starting_point(ByVal szExt As String) As String
        If szExt.StartsWith(".") Then Return szExt.Substring(1)
        Return szExt
    End Function

End Module
