''' <summary>
''' TODO
''' </summary>
Public Class frmCustomersAddEditVehicle
    Inherits System.Windows.Forms.Form

    Public strImageName As String
    Friend PictureBox1 As New PictureBox
End Class
