Module Program

    Sub Main()
        ' Shown as a dialog, Done ends the program; hidden as a main form, it would not.
        Form2.ShowDialog()
    End Sub
End Module
