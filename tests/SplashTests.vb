''' <summary>
''' Opens the splash window and, on each tick of its timer, notes which shapes and labels have
''' become visible since the last tick, sorted so that order within a tick does not matter. The
''' expected eight steps are the whole gallows at once, then one body part per tick, then both title
''' labels, after which the timer must be stopped.
''' </summary>
Public Class SplashTests

    <Fact>
    Public Sub SplashDrawsTheHangmanOneStepATickThenTheTitle()
        Dim frm As New frmSplash
        Dim lstShown As New List(Of String)
        Dim lstSteps As New List(Of String)
        AddHandler frm.tmrSplash.Tick,
            Sub()
                Dim lstNow As New List(Of String)
                For Each objShape As Microsoft.VisualBasic.PowerPacks.Shape In frm.ShapeContainer1.Shapes
                    If objShape.Visible AndAlso Not lstShown.Contains(objShape.Name) Then lstNow.Add(objShape.Name)
                Next
                For Each ctl As Control In New Control() {frm.lblHangman, frm.lblCopyRight}
                    If ctl.Visible AndAlso Not lstShown.Contains(ctl.Name) Then lstNow.Add(ctl.Name)
                Next
                lstNow.Sort()
                lstShown.AddRange(lstNow)
                lstSteps.Add(Join(lstNow.ToArray()))
            End Sub
        frm.Show()
        Pump(Function() lstSteps.Count = 8, 20)
        Assert.Equal(New String() {"linGallows1 linGallows2 linGallows3 linGallowsBase", "shpHead", "linTorso",
                                   "linArm1", "linArm2", "linLeg1", "linLeg2", "lblCopyRight lblHangman"}, lstSteps)
        Assert.False(frm.tmrSplash.Enabled)
        frm.Close()
    End Sub

End Class
