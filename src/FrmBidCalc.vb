''' <summary>
''' A two-way bid calculator. CalcPay turns a bid into the total payment and the cost per object.
''' CalcMaxBid turns a payment limit into the highest bid that still fits under it. Each input
''' spinner's ValueChanged handler reruns one or both calculations. The pay-limit and per-object
''' spinners keep each other in step through the object count. Inputs are restored from My.Settings
''' on Load and written back on FormClosing.
''' </summary>
Public Class FrmBidCalc

  Private Sub CalcPay()

    ' The fee is a percentage of the bid, so a bid of 100 with a fee of 9 gives 9.00.
    Dim FeeValue As Decimal = NmrcupdwnBidB2P.Value / 100 * NmrcupdwnFee.Value

    ' With the defaults, the total is 100 + 9 + 9.75 + 3 = 121.75.
    Dim TotalValue As Decimal = Math.Round(NmrcupdwnBidB2P.Value + FeeValue +
                                           NmrcupdwnShipping.Value + NmrcupdwnOther.Value, 2)
    Dim PerObject As Decimal

    ' With zero objects, PerObject stays 0 and shows 0.00 instead of dividing by zero.
    If NmrcupdwnObjects.Value <> 0 Then PerObject = TotalValue / NmrcupdwnObjects.Value

    TxtbxFeeB2P.Text = Math.Round(FeeValue, 2).ToString("N2")
    TxtbxShippingB2P.Text = NmrcupdwnShipping.Value.ToString("N2")
    TxtbxOtherB2P.Text = NmrcupdwnOther.Value.ToString("N2")
    TxtbxPayB2P.Text = TotalValue.ToString("N2")
    TxtbxPerObjectB2P.Text = PerObject.ToString("N2")

  End Sub

  Private Sub CalcMaxBid()

    Dim Remaining As Decimal = NmrcupdwnPayLimitP2M.Value - NmrcupdwnShipping.Value - NmrcupdwnOther.Value

    ' This reverses CalcPay's fee. The bid plus fee% of the bid must equal Remaining, so the fee
    ' is Remaining × fee / (100 + fee). For example, 100 − 9.75 − 3 = 87.25, and 87.25 / 109 × 9 ≈
    ' 7.20, which leaves a maximum bid of 80.05.
    Dim FeeValue As Decimal = Remaining / (100 + NmrcupdwnFee.Value) * NmrcupdwnFee.Value

    Dim MaxBid As Decimal = Math.Round(Remaining - FeeValue, 2)

    TxtbxShippingP2M.Text = NmrcupdwnShipping.Value.ToString("N2")
    TxtbxFeeP2M.Text = Math.Round(FeeValue, 2).ToString("N2")
    TxtbxOtherP2M.Text = NmrcupdwnOther.Value.ToString("N2")
    TxtbxMaxBidP2M.Text = MaxBid.ToString("N2")

  End Sub

  Private Sub FrmBidCalc_Load(sender As Object, e As EventArgs) Handles Me.Load

    ' The title shows only the first three characters of the version string.
    Text = Application.ProductName & " " & Strings.Left(Application.ProductVersion, 3)

    NmrcupdwnFee.Value = My.Settings.Fee
    NmrcupdwnShipping.Value = My.Settings.Shipping
    NmrcupdwnOther.Value = My.Settings.Other
    NmrcupdwnObjects.Value = My.Settings.Objects
    NmrcupdwnBidB2P.Value = My.Settings.Bid
    NmrcupdwnPayLimitP2M.Value = My.Settings.PayLimit

    ' Both results are computed once from the restored inputs.
    CalcPay()
    CalcMaxBid()

  End Sub

  Private Sub NmrcupdwnFee_ValueChanged(sender As Object, e As EventArgs) Handles NmrcupdwnFee.ValueChanged

    CalcPay()
    CalcMaxBid()

  End Sub

  Private Sub NmrcupdwnShipping_ValueChanged(sender As Object, e As EventArgs) Handles NmrcupdwnShipping.ValueChanged

    CalcPay()
    CalcMaxBid()

  End Sub

  Private Sub NmrcupdwnBid_ValueChanged(sender As Object, e As EventArgs)

    CalcPay()

  End Sub

  Private Sub NmrcupdwnPayLimit_ValueChanged(sender As Object, e As EventArgs) Handles NmrcupdwnPayLimitP2M.ValueChanged

    ' The total limit is split across the objects, so a limit of 100 over 2 objects gives 50 each.
    NmrcupdwnPerObjectP2M.Value = NmrcupdwnPayLimitP2M.Value / NmrcupdwnObjects.Value

    CalcMaxBid()

  End Sub

  Private Sub BtnAbout_Click(sender As Object, e As EventArgs) Handles BtnAbout.Click

    FrmAbout.Show()

  End Sub

  Private Sub FrmBidCalc_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    ' These values are restored into the spinners on the next Load.
    My.Settings.Fee = NmrcupdwnFee.Value
    My.Settings.Shipping = NmrcupdwnShipping.Value
    My.Settings.Other = NmrcupdwnOther.Value
    My.Settings.Objects = NmrcupdwnObjects.Value
    My.Settings.Bid = NmrcupdwnBidB2P.Value
    My.Settings.PayLimit = NmrcupdwnPayLimitP2M.Value

  End Sub

  Private Sub BtnDefaults_Click(sender As Object, e As EventArgs) Handles BtnDefaults.Click

    ' Each changed value fires its ValueChanged handler, which recalculates.
    NmrcupdwnFee.Value = 9
    NmrcupdwnShipping.Value = 9.75
    NmrcupdwnOther.Value = 3
    NmrcupdwnObjects.Value = 1
    NmrcupdwnBidB2P.Value = 100
    NmrcupdwnPayLimitP2M.Value = 100

  End Sub

  Private Sub NmrcupdwnOther_ValueChanged(sender As Object, e As EventArgs) Handles NmrcupdwnOther.ValueChanged

    CalcPay()
    CalcMaxBid()

  End Sub

  Private Sub NmrcupdwnPerObjectP2M_ValueChanged(sender As Object, e As EventArgs) Handles NmrcupdwnPerObjectP2M.ValueChanged

    ' This is the reverse of the pay-limit handler: the total limit is the per-object limit times
    ' the count.
    NmrcupdwnPayLimitP2M.Value = NmrcupdwnPerObjectP2M.Value * NmrcupdwnObjects.Value

    CalcMaxBid()

  End Sub

  Private Sub NmrcupdwnBidB2P_ValueChanged(sender As Object, e As EventArgs) Handles NmrcupdwnBidB2P.ValueChanged

    CalcPay()

  End Sub

  Private Sub NmrcupdwnObjects_ValueChanged(sender As Object, e As EventArgs) Handles NmrcupdwnObjects.ValueChanged

    ' The total limit is kept and the per-object share is recomputed for the new count.
    NmrcupdwnPerObjectP2M.Value = NmrcupdwnPayLimitP2M.Value / NmrcupdwnObjects.Value

    CalcPay()
    CalcMaxBid()

  End Sub

End Class
