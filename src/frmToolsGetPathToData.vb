''' <summary>
''' Lets the user pick the folder for the data file, kept in the PathToData user setting. Loading
''' fills the text box from the setting, the browse button can replace that text with a chosen
''' folder, and closing writes the text box back to the setting and saves it.
''' </summary>
Public Class frmToolsGetPathToData
    Private Sub frmToolsGetPathToData_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, whether from btnClose or the window's close box, so an unchanged or
        ' empty path is saved as well.
        My.Settings.PathToData = txtPathToData.Text
        My.Settings.Save()
    End Sub

    Private Sub frmToolsGetPathToData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Get Path To Data"
        PopulateMessage()
        ReadData()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub ReadData()
        Me.txtPathToData.Text = ""
        Me.txtPathToData.Text = My.Settings.PathToData
    End Sub

    Private Sub btnGetPathToData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPathToData.Click
        Me.FolderBrowserDialog1.Description = "Please select the location for your data file."
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        Me.FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
        Me.FolderBrowserDialog1.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
        ' On Cancel the text box keeps its earlier value, and ShowNewFolderButton being False
        ' limits the choice to existing folders.
        If Me.FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.txtPathToData.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub PopulateMessage()
        Me.lblMessage.Text = "Before running BranoVia for the first time, you will need to "
        Me.lblMessage.Text &= "set the location to the file that will hold your information." & vbCrLf
        Me.lblMessage.Text &= "If this is the first time you have run BranoVia, once "
        Me.lblMessage.Text &= "you select the location for your data, BranoVia will create "
        Me.lblMessage.Text &= "your data file for you."
    End Sub
End Class
