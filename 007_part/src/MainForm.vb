''' <summary>
''' Declares the class, adding no members or behavior in this declaration.
''' </summary>
Class MainForm

End Class
