Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' Reports a problem found by the program: a line in the log file (szLogFileName) when logging is
''' on (b_log_enabled), and a message box.
''' </summary>
Public Module Log

    Public Sub write_and_messagebox(ByVal szText As String, ByVal nCode As Integer)
        If b_log_enabled AndAlso szLogFileName <> "" Then
            File.AppendAllText(szLogFileName, Now.ToString("yyyy-MM-dd HH:mm:ss") & " [" & nCode & "] " & szText.Trim() & vbCrLf)
        End If
        MessageBox.Show(szText, "Error " & nCode, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Module
