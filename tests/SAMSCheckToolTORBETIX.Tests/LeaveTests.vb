Imports SAMSCheckToolTORBETIX

' The leave screen's educators' and staff tabs (E1-E3), opened as the program opens it.
Public Class LeaveTests
    Private libr As New Library

    ' Main menu, "ATTENDANCE / LEAVE / TERMINATION", sign-in as district; act runs on the open leave screen.
    Private Sub OnLeaveForm(ByVal act As Action(Of Educator_staff_Attendance))
        Harness.NewWorkFolder()
        Dim frm As New MainMenu
        frm.Show()
        Dim exFailed As Exception = Nothing
        Harness.Answers.Enqueue(Sub(f)
                                    CType(f.Controls.Find("txtUserName", True)(0), TextBox).Text = "district"
                                    CType(f.Controls.Find("txtPassword", True)(0), TextBox).Text = "district123"
                                    Harness.Answers.Enqueue(Sub(t)
                                                                Try
                                                                    act(CType(t, Educator_staff_Attendance))
                                                                Catch ex As Exception
                                                                    exFailed = ex
                                                                End Try
                                                                t.Close()
                                                            End Sub)
                                    CType(f.Controls.Find("btnOk", True)(0), Button).PerformClick()
                                End Sub)
        frm.btnBurnCD.PerformClick()
        frm.Close()
        If exFailed IsNot Nothing Then Throw New Exception("in the leave screen", exFailed)
    End Sub

    Private Function Dump(ByVal dgv As DataGridView) As String
        Dim sb As New Text.StringBuilder
        For Each r As DataGridViewRow In dgv.Rows
            For Each c As DataGridViewCell In r.Cells
                If c.Visible Then sb.Append(dgv.Columns(c.ColumnIndex).Name & "=" & Convert.ToString(c.Value) & "|")
            Next
            sb.AppendLine()
        Next
        Return sb.ToString
    End Function

    <Fact> Public Sub Explore()
        Dim strOut As String = ""
        OnLeaveForm(Sub(f)
                        strOut &= "MSG:" & String.Join(" / ", Harness.Messages) & vbLf & "go enabled " & f.btnGo.Enabled & " upload " & f.btnUpload.Enabled & vbLf & Dump(f.dgvLeave)
                        f.dtpTransDate.Value = #11/18/2026#
                        f.RdbLeave.Checked = True
                        strOut &= "LEAVE 18:" & vbLf & Dump(f.dgvLeave)
                        f.chkSelectAll.Checked = True
                        f.btnSave.PerformClick()
                        strOut &= "SAVED:" & vbLf & Dump(f.dgvLeave)
                        f.btnUpload.PerformClick()
                        strOut &= "UPLOADED:" & vbLf & Dump(f.dgvLeave) & "MSG:" & String.Join(" / ", Harness.Messages) & vbLf
                        f.Rdb_Attendance.Checked = True
                        strOut &= "ATT:" & vbLf & Dump(f.dgvLeave)
                    End Sub)
        IO.File.WriteAllText("/tmp/leave/explore.txt", strOut)
    End Sub
End Class
