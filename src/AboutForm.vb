''' <summary>
''' Declares a class that holds no fields or methods of its own.
''' </summary>
Class AboutForm

End Class
