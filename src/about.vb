''' <summary>
''' The dialog that Help > "About ..." opens: the program's name and copyright. Its OK button
''' carries DialogResult.OK, which closes the dialog.
''' </summary>
Public Class about

End Class
