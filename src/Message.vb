''' <summary>
''' Numbers of the texts that Message.msg gives.
''' </summary>
Public Enum errori
    err_activate_program = 112
    err_set_mode = 119
    err_nc_command = 120
End Enum

''' <summary>
''' The texts that open an error message; the caller adds the details after them.
''' </summary>
Public Module Message

    Public Function msg(ByVal nErr As errori) As String
        Select Case nErr
            Case errori.err_activate_program
                Return "Error on activating part program "
            Case errori.err_set_mode
                Return "Error on setting NC mode"
            Case errori.err_nc_command
                Return "Error on NC command"
        End Select
        Return "Error " & CInt(nErr)
    End Function

End Module
