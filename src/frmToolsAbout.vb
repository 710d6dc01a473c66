''' <summary>
''' TODO
''' </summary>
Public Class frmToolsAbout
    Inherits System.Windows.Forms.Form

End Class
