' Lets the user choose a picture, copy it into the picture folder from My.Settings.PictureFolder
' and preview it. When opened from frmCustomersAddEditVehicle, it loads that form's current
' picture and, on save, sends the chosen name and image back to it. The strImageName field links
' the handlers: load, pick and remove set it, while save and WriteMainImage read it.
' WriteMainImage stores the name in the SettingsMain table.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.IO

Public Class frmToolsPictureAddEdit
    ''' <summary>
    ''' Bare file name, without a folder, of the current picture; it starts as Nothing.
    ''' </summary>
    Dim strImageName As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmToolsPictureAddEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        PictureBox1.Image = Nothing
    End Sub

    Private Sub frmPictureAddEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
        Try
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            ' Only a call from the vehicle form sets the title and preloads its picture; any load
            ' error is swallowed and the preview stays empty.
            If strPublicPictureAddEditCalledFrom = "frmCustomersAddEditVehicle" Then
                Me.Text = "Vehicle Picture"
                strImageName = frmCustomersAddEditVehicle.strImageName
                If Not strImageName = "" Then
                    PictureBox1.Image = System.Drawing.Bitmap.FromFile(Path.Combine(My.Settings.PictureFolder, strImageName))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnFindPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindPicture.Click
        Dim ImageOpen As New OpenFileDialog
        Dim fullfile As String
        With ImageOpen
            .Filter = "Supported Images|*.bmp;*.jpg|" + _
           "Bitmap Images|*.bmp|" + _
           "JPEG Images|*.jpg|" + _
           "All Files|*.*"
            .Title = "Select Image to Open"
            ' Several files can be selected, but only FileName, the first one, is used.
            .Multiselect = True
            .CheckFileExists = True
            .InitialDirectory = Directory.GetCurrentDirectory
            If .ShowDialog() <> DialogResult.OK Then
                .Dispose()
                Exit Sub
            End If
            ' Only the name is kept, so C:\x\car.jpg is copied to PictureFolder\car.jpg and later
            ' found there.
            strImageName = Path.GetFileName(.FileName)
            fullfile = .FileName
            .Dispose()
        End With
        Try
            FileCopy(fullfile, Path.Combine(My.Settings.PictureFolder, strImageName))
            PictureBox1.Image = System.Drawing.Bitmap.FromFile(Path.Combine(My.Settings.PictureFolder, strImageName))
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On any copy or load failure the name is cleared, so Save passes nothing back.
            strImageName = ""
        End Try
    End Sub

    Private Sub WriteMainImage()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim cn As New OleDbConnection
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            Dim sql As String = "Update SettingsMain SET "
            sql = sql & "MainImageName=?"
            Dim cmd1 As New OleDbCommand(sql, cn)
            ' If() turns a Nothing name into an empty string. The value binds by position to the
            ' single ?, and with no WHERE clause every SettingsMain row is updated.
            cmd1.Parameters.AddWithValue("@MainImageName", If(strImageName, ""))
            cmd1.ExecuteNonQuery()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        If strPublicPictureAddEditCalledFrom = "frmCustomersAddEditVehicle" Then
            ' A blank or whitespace name leaves the vehicle form untouched, so Remove then Save
            ' keeps its old picture.
            If Not Trim(strImageName) = "" Then
                frmCustomersAddEditVehicle.strImageName = strImageName
                frmCustomersAddEditVehicle.PictureBox1.Image = System.Drawing.Bitmap.FromFile(Path.Combine(My.Settings.PictureFolder, strImageName))
                frmCustomersAddEditVehicle.PictureBox1.Visible = True
            End If

        End If
        Me.Close()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Clears only the preview and the name; the copied file stays in the picture folder.
        PictureBox1.Image = Nothing
        strImageName = ""
    End Sub
End Class
