Module Program
    Sub Main()
        ' The Close button hides the window, which ends ShowDialog and so the program.
        My.Forms.settings.ShowDialog()
    End Sub
End Module
