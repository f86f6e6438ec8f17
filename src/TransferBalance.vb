''' <summary>
''' Asks the user to confirm the textbook balance transfer. MyVar.boolTransfer is False unless
''' the user presses Transfer, so closing the dialog any other way cancels.
''' </summary>
Public Class TransferBalance

    Private Sub TransferBalance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MyVar.boolTransfer = False
        lblBudgets.Text = "Text Book Budget: R" & dbBudget.ToString("0.00") & "    Stationery Budget: R" & dbBudgetStationery.ToString("0.00") & vbCrLf & _
                          "Grade R Text Book: R" & dbGradeRBudget.ToString("0.00") & "    Grade R Stationery: R" & dbGradeRStationery.ToString("0.00")
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        MyVar.boolTransfer = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        MyVar.boolTransfer = False
        Me.Close()
    End Sub

End Class
