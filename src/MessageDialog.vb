''' <summary>
''' Declares the dialog class that tests find by name among open forms.
''' </summary>
Public Class MessageDialog

End Class
