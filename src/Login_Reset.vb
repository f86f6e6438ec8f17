''' <summary>
''' Sets a new password for any user in the GlobalSec table of the database at MyVar.strDBPath.
''' Loading fills the user list. Reset checks that a user is named and that the new password is
''' non-empty and matches its confirmation. It then runs a parameterised UPDATE through libr.Updater
''' and reports the outcome from the number Updater returns.
''' </summary>
Public Class Login_Reset
    Dim libr As New Library

    Private Sub Login_Reset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The users are those of the school database that MainMenu_Load opened.
        Dim dsUsers As DataSet = libr.GetResult(MyVar.strDBPath, "SELECT UserName FROM GlobalSec ORDER BY UserName")
        Me.cboUser.Items.Clear()
        ' With no table returned, the list simply stays empty and the user can still type a name.
        If dsUsers.Tables.Count > 0 Then
            For Each drUser As DataRow In dsUsers.Tables(0).Rows
                Me.cboUser.Items.Add(drUser.Item("UserName").ToString)
            Next
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        ' The combo's Text is checked rather than its selection, so a typed name not in the list
        ' passes here, matches no row, and ends in the not-reset message.
        If Me.cboUser.Text = "" Then
            MessageBox.Show("Please select a user.", "Reset Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If Me.txtNewPassword.Text = "" Then
            MessageBox.Show("Please enter the new password.", "Reset Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If Me.txtNewPassword.Text <> Me.txtConfirm.Text Then
            MessageBox.Show("The passwords do not match.", "Reset Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim intResult As Integer
        Try
            ' The values follow the order of the ? marks, password first and user name second,
            ' because OleDb placeholders are positional and unnamed.
            intResult = libr.Updater(MyVar.strDBPath, "UPDATE GlobalSec SET [Password] = ? WHERE UserName = ?", Me.txtNewPassword.Text, Me.cboUser.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Reset Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Any positive result counts as success. Zero or less shows the failure message and keeps
        ' the typed passwords so the user can retry.
        If intResult > 0 Then
            MessageBox.Show("The password of " & Me.cboUser.Text & " has been reset.", "Reset Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.txtNewPassword.Text = ""
            Me.txtConfirm.Text = ""
        Else
            MessageBox.Show("The password was not reset.", "Reset Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
