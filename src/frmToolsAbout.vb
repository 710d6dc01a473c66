''' <summary>
''' Help/About: the program's name and its version, read from the executing assembly's file
''' version as frmToolsSoftwareActivation and LogError read it.
''' </summary>
Public Class frmToolsAbout

    Private Sub frmToolsAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim verInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        lblAppName.Text = strPublicAppName
        lblVersion.Text = "Version: " & verInfo.FileMajorPart & " Build: " & verInfo.FileBuildPart
        verInfo = Nothing
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
