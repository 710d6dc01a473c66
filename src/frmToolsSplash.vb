Imports System.IO

''' <summary>
''' The startup form. It finds the database, makes it from the schema script on the first start,
''' and then opens frmMain, which hides it. An install that CheckLicenseCompliance locked down
''' (XT3) stops here until frmToolsSoftwareActivation accepts a code and shows btnOK.
''' </summary>
Public Class frmToolsSplash
    Public strServerPath As String
    Public booExpired As Boolean

    Private Sub frmToolsSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FindDatabase()
        booExpired = Dcrypt(GetSettings2("XT3")) = "lockitdown"
        If booExpired Then
            lblMessage.Text = "This 'Trialware' has expired." & vbNewLine & "Click Activate to enter your Activation Code."
            btnActivate.Visible = True
        Else
            timStartup.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' PathToData holds either a whole connection string (frmToolsSelectAccessDatabase) or the
    ''' data folder (frmToolsGetPathToData). Without either, the data lives beside the program, and
    ''' a folder without Ai.mdb gets a new one.
    ''' </summary>
    Private Sub FindDatabase()
        If InStr(My.Settings.PathToData, "Data Source=") > 0 Then
            strPublicConnectionString = My.Settings.PathToData
            strServerPath = Path.GetDirectoryName(Split(Split(strPublicConnectionString, "Data Source=")(1), ";")(0))
        Else
            strServerPath = If(My.Settings.PathToData = "", Application.StartupPath, My.Settings.PathToData)
            strPublicConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(strServerPath, "Ai.mdb") & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            If Not File.Exists(Path.Combine(strServerPath, "Ai.mdb")) Then
                booPublicFirstRun = CreateAccessDatabase(Path.Combine(strServerPath, "Ai.mdb"))
            End If
        End If
        strPublicPathToApp = strServerPath & Path.DirectorySeparatorChar
    End Sub

    Private Sub timStartup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStartup.Tick
        timStartup.Enabled = False
        frmMain.Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        frmMain.Show()
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        frmToolsSoftwareActivation.ShowDialog()
    End Sub
End Class
