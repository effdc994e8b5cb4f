''' <summary>
''' Form class that the about menu item opens; its body declares nothing.
''' </summary>
Public Class frmAboutUs

End Class
