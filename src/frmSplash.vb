Imports System.Windows.Forms

Public Class frmSplash

    ''' <summary>
    ''' Counts completed ticks: 0 shows the gallows, 1 to 6 the body parts, 7 the labels.
    ''' </summary>
    Private mintObjectsDrawn As Integer = 0

    Private Sub frmSplash_Activated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles Me.Activated

        tmrSplash.Enabled = True ' GO DO YOUR THING

    End Sub

    Private Sub tmrSplash_Tick(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles tmrSplash.Tick
        Select Case mintObjectsDrawn
            Case 0
                linGallows1.Visible = True
                linGallows2.Visible = True
                linGallows3.Visible = True
                linGallowsBase.Visible = True
            Case 1
                shpHead.Visible = True
            Case 2
                linTorso.Visible = True
            Case 3
                linArm1.Visible = True
            Case 4
                linArm2.Visible = True
            Case 5
                linLeg1.Visible = True
            Case 6
                linLeg2.Visible = True
                ' The new interval applies from the next tick, so the labels appear 2000 ms after
                ' the last leg.
                tmrSplash.Interval = 2000 ' TWICE TIL TIMER CHANGES
            Case 7
                lblHangman.Visible = True
                lblCopyRight.Visible = True
                tmrSplash.Enabled = False
        End Select
        mintObjectsDrawn = mintObjectsDrawn + 1
    End Sub
End Class
