''' <summary>
''' Runs the same credential check as Login against MyVar.dsLogin. A successful login opens the
''' Educator_staff_Attendance dialog modally, and a failure keeps this form open for another
''' attempt.
''' </summary>
Public Class ProvincialPass
    Dim libr As New Library

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If Me.txtUserName.Text.Trim = "" Or Me.txtPassword.Text = "" Then
            MessageBox.Show("Please enter your user name and password.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' strCon is per instance, so this form's Library needs its own LoadValues.
        Try
            libr.LoadValues()
            MyVar.dsLogin = libr.Login(Me.txtUserName.Text.Trim, Me.txtPassword.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        If MyVar.dsLogin.Tables.Count > 0 AndAlso MyVar.dsLogin.Tables(0).Rows.Count > 0 Then
            Dim frmAttendance As New Educator_staff_Attendance
            frmAttendance.ShowDialog()
            ' Close runs only after ShowDialog returns, so this form stays open behind the
            ' attendance dialog until that dialog is dismissed.
            Close()
        Else
            MessageBox.Show("Invalid user name or password!", "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
