''' <summary>
''' Drives FrmBidCalc in xUnit tests by setting its six up-down controls and checking the boxes and
''' controls it recalculates. The constructor records the six My.Settings values and Dispose puts
''' them back, so tests that write settings leave the next test unchanged. SetValues, ValueControls
''' and ValuesOf share one control order, so value arrays line up as fee, shipping, other, objects,
''' bid and pay limit.
''' </summary>
Public Class FrmBidCalcTests
  Implements IDisposable

  Private ReadOnly SettingNames As String() = {"Fee", "Shipping", "Other", "Objects", "Bid", "PayLimit"}
  Private ReadOnly SavedSettings As New Dictionary(Of String, Object)

  Public Sub New()
    For Each Name In SettingNames
      SavedSettings(Name) = My.MySettings.Default(Name)
    Next
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ' Closing a FrmBidCalc writes My.Settings, so the forms close before the values go back.
    For Each Frm In Application.OpenForms.Cast(Of Form).ToList()
      ' ToList copies the collection first, because closing a form removes it from
      ' Application.OpenForms while the loop runs.
      Frm.Close()
    Next
    For Each Name In SettingNames
      My.MySettings.Default(Name) = SavedSettings(Name)
    Next
  End Sub

  Private Shared Function ShowFrmBidCalc() As FrmBidCalc
    Dim Frm As New FrmBidCalc
    Frm.Show()
    Return Frm
  End Function

  ' Fee, shipping, other, objects, bid and pay limit, in the order that BtnDefaults_Click sets them.
  Private Shared Sub SetValues(Frm As FrmBidCalc, ParamArray Values As Decimal())
    ' Values needs at least six entries, one per control, or indexing throws; extra entries are
    ' ignored.
    Dim Controls = ValueControls(Frm)
    For Index = 0 To Controls.Length - 1
      Controls(Index).Value = Values(Index)
    Next
  End Sub

  Private Shared Function ValueControls(Frm As FrmBidCalc) As NumericUpDown()
    Return {Frm.NmrcupdwnFee, Frm.NmrcupdwnShipping, Frm.NmrcupdwnOther,
            Frm.NmrcupdwnObjects, Frm.NmrcupdwnBidB2P, Frm.NmrcupdwnPayLimitP2M}
  End Function

  Private Shared Function ValuesOf(Frm As FrmBidCalc) As Decimal()
    Return ValueControls(Frm).Select(Function(Control) Control.Value).ToArray()
  End Function

  <Fact>
  Public Sub Start_ShowsTitleAndSettingsWithBothResults()
    With My.MySettings.Default
      ' Expected results: pay is 200 + 10% fee of 20 + 5 + 2 = 227, so 113.50 per object; the
      ' per-object limit is 150/2 = 75; the max bid is (150 − 5 − 2)/1.10 = 130.
      .Fee = 10 : .Shipping = 5 : .Other = 2 : .Objects = 2 : .Bid = 200 : .PayLimit = 150
    End With
    Dim Frm = ShowFrmBidCalc()

    Assert.Equal("BidCalc 1.0", Frm.Text)
    Assert.Equal(10D, Frm.NmrcupdwnFee.Value)
    Assert.Equal(2D, Frm.NmrcupdwnObjects.Value)
    Assert.Equal("227.00", Frm.TxtbxPayB2P.Text)
    Assert.Equal("113.50", Frm.TxtbxPerObjectB2P.Text)
    Assert.Equal(75D, Frm.NmrcupdwnPerObjectP2M.Value)
    Assert.Equal("130.00", Frm.TxtbxMaxBidP2M.Text)
  End Sub

  <Fact>
  Public Sub BidToPay_AddsFeeShareShippingOtherAndSplitsOverObjects()
    Dim Frm = ShowFrmBidCalc()
    ' The fee is 5% of 50, which is 2.50; the pay is 50 + 2.50 + 10 + 0 = 62.50, and 62.50/3
    ' rounds to 20.83.
    SetValues(Frm, 5, 10, 0, 3, 50, 100)

    Assert.Equal("2.50", Frm.TxtbxFeeB2P.Text)
    Assert.Equal("10.00", Frm.TxtbxShippingB2P.Text)
    Assert.Equal("0.00", Frm.TxtbxOtherB2P.Text)
    Assert.Equal("62.50", Frm.TxtbxPayB2P.Text)
    Assert.Equal("20.83", Frm.TxtbxPerObjectB2P.Text)
  End Sub

  <Fact>
  Public Sub PayLimitToMaxBid_FollowsPerObjectLimitThroughObjects()
    Dim Frm = ShowFrmBidCalc()
    ' The max bid is (100 − 9.75 − 3)/1.09 ≈ 80.05, and its 9% fee is 7.20.
    SetValues(Frm, 9, 9.75D, 3, 1, 100, 100)

    Assert.Equal("9.75", Frm.TxtbxShippingP2M.Text)
    Assert.Equal("7.20", Frm.TxtbxFeeP2M.Text)
    Assert.Equal("80.05", Frm.TxtbxMaxBidP2M.Text)

    ' More objects keep the pay limit and lower the limit per object.
    Frm.NmrcupdwnObjects.Value = 4
    Assert.Equal(100D, Frm.NmrcupdwnPayLimitP2M.Value)
    Assert.Equal(25D, Frm.NmrcupdwnPerObjectP2M.Value)

    ' A limit per object sets the pay limit for the whole lot.
    Frm.NmrcupdwnPerObjectP2M.Value = 30
    ' 30 × 4 objects gives 120; the max bid is (120 − 12.75)/1.09 ≈ 98.39, with a fee of 8.86.
    Assert.Equal(120D, Frm.NmrcupdwnPayLimitP2M.Value)
    Assert.Equal("8.86", Frm.TxtbxFeeP2M.Text)
    Assert.Equal("98.39", Frm.TxtbxMaxBidP2M.Text)
  End Sub

  <Fact>
  Public Sub Defaults_SetsTheSixValuesBackAndRecalculates()
    Dim Frm = ShowFrmBidCalc()
    SetValues(Frm, 20, 1, 1, 5, 500, 700)

    Frm.BtnDefaults.PerformClick()

    Assert.Equal({9D, 9.75D, 3D, 1D, 100D, 100D}, ValuesOf(Frm))
    ' The defaults total 100 + 9 + 9.75 + 3 = 121.75, and with one object the per-object value
    ' stays equal to it.
    Assert.Equal("121.75", Frm.TxtbxPayB2P.Text)
    Assert.Equal("121.75", Frm.TxtbxPerObjectB2P.Text)
    Assert.Equal("80.05", Frm.TxtbxMaxBidP2M.Text)
  End Sub

  <Fact>
  Public Sub Closing_KeepsTheValuesForTheNextWindow()
    Dim Frm = ShowFrmBidCalc()
    SetValues(Frm, 12, 4.5D, 1, 2, 300, 250)
    Frm.Close()
    ' The application framework saves My.Settings on exit only with this set.
    Assert.True(Global.BidCalc.My.MyProject.Application.SaveMySettingsOnExit)

    Dim Again = ShowFrmBidCalc()
    Assert.Equal({12D, 4.5D, 1D, 2D, 300D, 250D}, ValuesOf(Again))
    ' 300 + 12% of 300 (36) + 4.5 + 1 = 341.50.
    Assert.Equal("341.50", Again.TxtbxPayB2P.Text)
  End Sub

  <Fact>
  Public Sub About_OpensFrmAboutWithNameAndVersionAgainAfterClosing()
    Dim Frm = ShowFrmBidCalc()

    Frm.BtnAbout.PerformClick()
    ' Single throws unless exactly one FrmAbout is open, so a second copy would also fail here.
    Dim About = Application.OpenForms.OfType(Of FrmAbout)().Single()
    Assert.True(About.Visible)
    Assert.Equal("BidCalc 1.0", About.LblProduct.Text)
    About.Close()

    Frm.BtnAbout.PerformClick()
    ' Single here also checks that the closed copy has left OpenForms.
    Assert.True(Application.OpenForms.OfType(Of FrmAbout)().Single().Visible)
  End Sub

End Class
