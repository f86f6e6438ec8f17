''' <summary>
''' Shows a leave application's details, taken from shared values set before the form opens, and
''' lets the user reverse it with a typed reason. Clicking save sends the reversal to the ALTS web
''' service first. Only after the service reports success does SaveReversal record the reason in the
''' local EducatorAttendance row, matched by the leave ID shown on the form.
''' </summary>
Public Class ReverseLeave

    Dim strSourceDB As String
    Dim dsEducators As New DataSet
    Dim dsStaff As New DataSet
    Dim libr As New Library

    Private Sub ReverseLeave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' txtLeaveID is filled here and later becomes the BarcodeID key for the local update.
        Me.txtLeaveID.Text = AppID
        Me.txtPersal.Text = PersalNo
        Me.txtSurname.Text = Surname
        Me.txtEnd.Text = Enddate
        Me.txtStart.Text = startdate
        Me.txtLeaveType.Text = LeaveType
        Me.txtDays.Text = Days
    End Sub

    Sub Reverse_uploadStatus()
        Dim iResult As Integer = 0

        Try
            Dim altsClient As New ALTS.Service1

            ' The shared AppID, not the textbox, identifies the application to the service.
            iResult = altsClient.ReverseLeave(AppID, Me.txtReason.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' iResult stays 0 when the call throws, so only a positive service result shows the
        ' success message and marks the local row reversed.
        If iResult > 0 Then
            MessageBox.Show("Leave Application Reversed Succesfully!")
            SaveReversal()
        End If
    End Sub

    Sub SaveReversal()
        Dim iResult As Integer
        Dim strQuery As String
        ' Single quotes are doubled, so a reason such as "it's late" becomes 'it''s late' and
        ' stays one SQL literal.
        strQuery = "Update EducatorAttendance Set ReasonForReverse = '" & Me.txtReason.Text.Replace("'", "''") & "', Uploaded = 13 where BarcodeID = '" & Me.txtLeaveID.Text.Trim().Replace("'", "''") & "'"
        iResult = libr.Updater(strLeaveDB, strQuery)
    End Sub

    Private Sub BtnDoneR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDoneR.Click
        ' Closes the form without contacting the service or the database.
        Me.Close()
    End Sub

    Private Sub BtnSave_Reversal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave_Reversal.Click
        Reverse_uploadStatus()
    End Sub
End Class
