''' <summary>
''' TODO
''' </summary>
Public Class frmToolsVehicleMakesAndModels
    Inherits System.Windows.Forms.Form

End Class
