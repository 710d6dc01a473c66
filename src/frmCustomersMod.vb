''' <summary>
''' TODO
''' </summary>
Public Class frmCustomersMod
    Inherits System.Windows.Forms.Form

    Public strImageName As String
    Friend txtEmail As New TextBox
End Class
