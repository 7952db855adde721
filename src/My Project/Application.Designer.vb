Namespace My

    'The compiler's My.MyApplication runs the program; this part names its main window.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RGB_Hex_Calculator.RGB2Hex
        End Sub

    End Class

End Namespace
