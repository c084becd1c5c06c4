''' <summary>
''' Hidden store of the installation view images: the blank rulers, the background and one
''' cabinet picture per model.
''' </summary>
Public Class instalacion

End Class
