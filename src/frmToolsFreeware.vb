''' <summary>
''' Notice dialog for the limited edition: loading builds its message text, and its buttons close
''' just this dialog, end the whole application, or pass a web address to DisplayURL.
''' </summary>
Public Class frmToolsFreeware
    Private Sub frmToolsUnregisteredSoftware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each paragraph ends with two line breaks, so the label shows a blank line after every
        ' paragraph, including the last.
        Dim sText As String = "Auto Shop Invoicer is a limited-feature set version of BranoVia." & vbCrLf & vbCrLf
        sText = sText & "You may use this software to track your customers and create invoices." & vbCrLf & vbCrLf
        sText = sText & "Go to www.branovia.example to obtain Shop Management Software that contains all features." & vbCrLf & vbCrLf
        Me.Label2.Text = sText
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click

        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnOrderOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderOnline.Click
        DisplayURL("http://www.branovia.example")


    End Sub
End Class
