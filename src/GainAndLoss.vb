''' <summary>
''' Shows LNoPY and LNoCY, and ENoPY and ENoCY, from MyVar in labels, each pair with its difference
''' formatted by "+0;-0;0": 5 becomes "+5", -3 stays "-3" and 0 shows "0". OK closes the form.
''' </summary>
Public Class GainAndLoss

    Private Sub GainAndLoss_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counts are left in MyVar by ASSDataVerify before it opens this form.
        Me.lblLNoPY.Text = MyVar.intLNoPY.ToString
        Me.lblLNoCY.Text = MyVar.intLNoCY.ToString
        Me.lblLGainLoss.Text = (MyVar.intLNoCY - MyVar.intLNoPY).ToString("+0;-0;0")
        Me.lblENoPY.Text = MyVar.intENoPY.ToString
        Me.lblENoCY.Text = MyVar.intENoCY.ToString
        Me.lblEGainLoss.Text = (MyVar.intENoCY - MyVar.intENoPY).ToString("+0;-0;0")
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Close()
    End Sub
End Class
