''' <summary>
''' The system log window, also shown at start as the startup monitor.
''' </summary>
Public Class OngoingThing

    ''' <summary>
    ''' Appends the text as a new line. Returns False when the append fails, True otherwise.
    ''' </summary>
    Public Function log(ByVal text As String) As Object
        Try
            TextBox1.AppendText(text & Environment.NewLine)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
