''' <summary>
''' TODO
''' </summary>
Public Class frmOrdersMod
    Inherits System.Windows.Forms.Form

    Public dblDepositAmount As Double
    Public intCustomerID, intVehicleID As Integer
    Friend lblOrderStatus As New Label
    Friend txtTotal As New TextBox
End Class
