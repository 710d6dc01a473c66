''' <summary>
''' Lets the user edit one document footer text and save it back to the settings database. The
''' footer is chosen by frmSettingsMain.strFooterType, which supplies the caption, the column read
''' on load and the column written on save. "return" uses table SettingsMain and the other five
''' types use SettingsAi. Load sets the caption and then fills txtFooter through ReadData. Save runs
''' Validations first and calls WriteData only if the text is not blank. Both data procedures set
''' the shared strPublicProcedureName so that LogError messages name the failing procedure.
''' </summary>
Public Class frmSettingsFooters

    ''' <summary>
    ''' Shared by ReadData and WriteData, so it always holds the SQL of whichever ran last.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Written only by Validations and read right after it by btnSaveAndClose_Click.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Form-level connection used by WriteData and closed once after its branches. ReadData
    ''' declares its own local connection instead.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection
    Dim cmd As OleDb.OleDbCommand
    Dim dr As OleDb.OleDbDataReader
    Dim cb As OleDb.OleDbCommandBuilder

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' Validations resets the flag to True on every call, so it must run before the flag is
        ' tested.
        Validations()
        If booPassValidations = True Then
            WriteData()
            ' The form closes once validation passes, even if WriteData failed; LogError has then
            ' shown the error.
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub


    Private Sub Validations()
        booPassValidations = True

        ' Trim means a footer of only spaces counts as blank and is rejected. Any other text, of
        ' any length, passes.
        If Trim(txtFooter.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Footer.")
            Exit Sub
        Else
        End If
    End Sub
    Private Sub WriteData()
        ' Stored in the public variable so each LogError message below can report "WriteData" as
        ' the failing procedure.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        ' The type string must equal one of six exact values. If none matches, nothing is written
        ' and only the Close after the branches runs.
        If frmSettingsMain.strFooterType = "estimate" Then
            Try
                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                ' OleDb binds "?" placeholders by position, not by the name given to AddWithValue.
                ' There is no WHERE clause, so every row of SettingsAi gets the new footer.
                strSQL = "Update SettingsAi SET EstimateFooter=?"
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                ' The raw text is stored, untrimmed. Leading and trailing spaces that passed
                ' validation are kept.
                cmd.Parameters.AddWithValue("@EstimateFooter", txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' LogError shows the error, and the user still sees the form close.
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order" Then
            Try
                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update SettingsAi SET RepairOrderFooter=?"
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@RepairOrderFooter", txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order 2" Then
            Try
                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update SettingsAi SET RepairOrder2Footer=?"
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@RepairOrder2Footer", txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "invoice" Then
            Try
                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update SettingsAi SET InvoiceFooter=?"
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@InvoiceFooter", txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "pay receipt" Then
            Try
                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                strSQL = "Update SettingsAi SET PaymentReceiptFooter=?"
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@PaymentReceiptFooter", txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "return" Then
            Try
                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                ' Unlike the other five types, the return footer lives in SettingsMain. ReadData
                ' reads it from the same table.
                strSQL = "Update SettingsMain SET ReturnFooter=?"
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@ReturnFooter", txtFooter.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
        ' Closes whichever connection the matched branch assigned to the form field. When no
        ' branch matched, the field keeps the connection it already held.
        cn.Close()
    End Sub


    Private Sub frmSettingsFooters_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close: Close button, Esc, or after saving. The text box is therefore empty
        ' whenever the form closes, and Load refills it through ReadData.
        ClearFields()
    End Sub
    Private Sub ClearFields()
        txtFooter.Text = ""
    End Sub


    Private Sub frmSettingsFooters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Esc now acts like btnClose, which closes without validating or saving.
        Me.CancelButton = Me.btnClose
        SetupCaption()
        ReadData()
    End Sub


    Private Sub SetupCaption()
        ' The caption uses the type string as given. For example, "invoice" becomes "invoice
        ' Footer".
        Me.Text = frmSettingsMain.strFooterType & " Footer"
        lblFooter.Text = frmSettingsMain.strFooterType & " Footer"
    End Sub


    Private Sub ReadData()
        ' Tags LogError messages from the branches below with "ReadData".
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        If frmSettingsMain.strFooterType = "estimate" Then
            Try
                ' These locals shadow the form fields cn, cmd and dr, so reading never touches the
                ' connection WriteData uses. The connection made on the next line is replaced by
                ' the one built with the connection string.
                Dim cmd As OleDb.OleDbCommand
                Dim cn As New OleDb.OleDbConnection
                Dim dr As OleDb.OleDbDataReader

                strSQL = "SELECT EstimateFooter from SettingsAi"

                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                dr = cmd.ExecuteReader

                ' Only the first row is read. If the table has no rows, txtFooter keeps whatever
                ' it held, which is empty after ClearFields.
                If dr.Read Then
                    ' Concatenating with "" makes a DBNull footer show as an empty string instead
                    ' of raising an error.
                    txtFooter.Text = "" & dr.Item("EstimateFooter")
                End If

                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order" Then
            Try
                Dim cmd As OleDb.OleDbCommand
                Dim cn As New OleDb.OleDbConnection
                Dim dr As OleDb.OleDbDataReader

                strSQL = "SELECT RepairOrderFooter from SettingsAi"

                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                dr = cmd.ExecuteReader

                If dr.Read Then
                    txtFooter.Text = "" & dr.Item("RepairOrderFooter")
                End If

                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "repair order 2" Then
            Try
                Dim cmd As OleDb.OleDbCommand
                Dim cn As New OleDb.OleDbConnection
                Dim dr As OleDb.OleDbDataReader

                ' Each branch has the same steps and differs only in column and table. A new
                ' footer type needs matching branches here, in WriteData, and a value set in
                ' frmSettingsMain.strFooterType.
                strSQL = "SELECT RepairOrder2Footer from SettingsAi"

                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                dr = cmd.ExecuteReader

                If dr.Read Then
                    txtFooter.Text = "" & dr.Item("RepairOrder2Footer")
                End If

                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "invoice" Then
            Try
                Dim cmd As OleDb.OleDbCommand
                Dim cn As New OleDb.OleDbConnection
                Dim dr As OleDb.OleDbDataReader

                strSQL = "SELECT InvoiceFooter from SettingsAi"

                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                dr = cmd.ExecuteReader

                If dr.Read Then
                    txtFooter.Text = "" & dr.Item("InvoiceFooter")
                End If

                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "pay receipt" Then
            Try
                Dim cmd As OleDb.OleDbCommand
                Dim cn As New OleDb.OleDbConnection
                Dim dr As OleDb.OleDbDataReader

                strSQL = "SELECT PaymentReceiptFooter from SettingsAi"

                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                dr = cmd.ExecuteReader

                If dr.Read Then
                    txtFooter.Text = "" & dr.Item("PaymentReceiptFooter")
                End If

                dr.Close()
                cn.Close()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf frmSettingsMain.strFooterType = "return" Then
            Try
                Dim cmd As OleDb.OleDbCommand
                Dim cn As New OleDb.OleDbConnection
                Dim dr As OleDb.OleDbDataReader

                ' Matches the SettingsMain update in WriteData, so a saved return footer is what
                ' is shown next time.
                strSQL = "SELECT ReturnFooter from SettingsMain"

                cn = New OleDb.OleDbConnection(strPublicConnectionString)
                cn.Open()
                cmd = New OleDb.OleDbCommand(strSQL, cn)
                dr = cmd.ExecuteReader

                If dr.Read Then
                    txtFooter.Text = "" & dr.Item("ReturnFooter")
                End If

                dr.Close()
                cn.Close()
            Catch ex As Exception
                ' A failed read leaves txtFooter as it was. Saving then writes that text over the
                ' stored footer once it passes validation.
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub
End Class
