''' <summary>
''' Lets the user pick an Access .mdb file and turns its path into a Jet OLE DB connection string,
''' kept in the shared strPublicConnectionString and saved to My.Settings.PathToData. btnFind_Click
''' puts the chosen path into txtDatabasePath, and the closing handler reads that box, so the choice
''' only takes effect when the form closes. Load clears the box each time the form opens.
''' </summary>
Public Class frmToolsSelectAccessDatabase

#Region "Declarations"

    Dim strDBName As String
    Dim strDBFileNameAndPath As String
    Dim strInstructions As String

#End Region

#Region "Buttons"

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim OFD As New OpenFileDialog
        Dim strSelectedDBFileAndPath As String = ""


        With OFD
            .Filter = "Supported SYSAFEN Database|*.mdb"
            .Title = "Select Database File"
            .Multiselect = False
            .CheckFileExists = True
            ' This folder matches the default location given in the instructions set on Load.
            .InitialDirectory = "C:\CalvaTor\db"
            .ShowDialog()
            ' If the dialog is cancelled, FileName stays empty, and the path box keeps its text.
            strDBName = IO.Path.GetFileName(.FileName)
            strSelectedDBFileAndPath = .FileName
            .Dispose()
        End With


        Try
            If strSelectedDBFileAndPath <> "" Then txtDatabasePath.Text = strSelectedDBFileAndPath
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Form Handlers"

    ''' <summary>
    ''' Runs on every close, including Continue, and rebuilds the connection string from
    ''' txtDatabasePath. Closing without picking a file keeps the connection as it was.
    ''' </summary>
    Private Sub frmToolsSelectAccessDatabase_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If txtDatabasePath.Text = "" Then Exit Sub

        ' The path goes in as is, so C:\CalvaTor\db\CalvaTor.mdb gives Data
        ' Source=C:\CalvaTor\db\CalvaTor.mdb.
        strPublicConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtDatabasePath.Text & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        My.Settings.PathToData = strPublicConnectionString

        ' Saving lets later runs read the new connection from PathToData.
        My.Settings.Save()

    End Sub

    Private Sub frmToolsSelectAccessDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        strInstructions = "This window allows you to connect to a Database." & vbCrLf & vbCrLf
        strInstructions += "1. Click Find to choose a Database File on your" & vbCrLf
        strInstructions += "Local Computer or/and Network." & vbCrLf
        strInstructions += "2. Select the correct Database (CalvaTor.mdb)" & vbCrLf & vbCrLf
        strInstructions += "By Default it can be found here ... " & vbCrLf
        strInstructions += "C:\CalvaTor\db" & vbCrLf

        lblInstructions.Text = strInstructions
        ' With the box cleared, closing saves nothing unless Find picks a file during this
        ' showing.
        txtDatabasePath.Text = ""

    End Sub

    ''' <summary>
    ''' End stops the whole application rather than closing only this form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click

        ' Closing raises FormClosing, which builds and saves the connection.
        Me.Close()

    End Sub

#End Region

End Class
