Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program starts on the Form1 start window, and ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AlveVel.Form1
        End Sub

    End Class

End Namespace
