Module Program

    ' The About dialog is the whole program: it ends when OK closes the dialog.
    Sub Main()
        Dim AboutDialog As New About
        AboutDialog.ShowDialog()
    End Sub
End Module
