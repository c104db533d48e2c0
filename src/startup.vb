''' <summary>
''' The program's start. urllist reaches the form by its default instance, so that instance is the
''' one shown; the program ends when btnclose hides it.
''' </summary>
Module startup
    Sub Main()
        customhomepage.ShowDialog()
    End Sub
End Module
