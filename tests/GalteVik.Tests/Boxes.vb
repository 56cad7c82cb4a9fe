''' <summary>
''' Runs an action that may raise modal message boxes and closes each one from a background
''' thread, returning the captions and texts of the boxes it closed.
''' </summary>
Module Boxes
    Function CloseAll(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim done As Boolean = False
        Dim closer As New Threading.Thread(
            Sub()
                Dim limit As Date = Now.AddSeconds(60)
                While Not done AndAlso Now < limit
                    Threading.Thread.Sleep(100)
                    Try
                        If Application.OpenForms.Count > 0 Then
                            Dim f As Form = Application.OpenForms(0)
                            Dim text As String = f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text))
                            If Not seen.Contains(text) Then seen.Add(text)
                            f.BeginInvoke(New Action(AddressOf f.Close))
                        End If
                    Catch
                    End Try
                End While
            End Sub)
        closer.IsBackground = True
        closer.Start()
        Try
            action()
        Finally
            done = True
            closer.Join()
        End Try
        Return seen
    End Function
End Module
